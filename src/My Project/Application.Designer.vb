Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Trois.frmTrois
        End Sub

    End Class

End Namespace
