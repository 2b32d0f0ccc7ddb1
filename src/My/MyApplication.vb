Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Uses Form1's default instance as the startup form, so the application opens the category
        ''' and product view.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Form1
        End Sub
    End Class

    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings As MySettings = MySettings.Default
    End Module
End Namespace
