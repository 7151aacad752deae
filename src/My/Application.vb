Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' The bare form name gives the form's default instance from My.Forms.
            Me.MainForm = Global.RESRAD_OFFSITE_3_1.DialogWindows
        End Sub
    End Class
End Namespace
