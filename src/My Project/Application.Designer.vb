Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' frmMain is the start form that My.Application opens.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Chailmail_Ring_Aspect_Ratio.frmMain
        End Sub
    End Class
End Namespace
