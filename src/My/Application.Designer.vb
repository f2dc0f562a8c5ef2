Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Cálculo_de_Protecções_Eléctricas.Geral
        End Sub

    End Class

End Namespace
