Namespace My
    ' Names the form that My.Application opens at start.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.OblivionSkillDiary.FrmMain
        End Sub
    End Class
End Namespace
