Public Class FormSaisie

    ' Language chosen in ComboBox_langue ("FR", "DE" or "EN"); empty until a language is chosen.
    Public LangAppli As String = ""

    Private Sub ComboBox_langue_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_langue.SelectedIndexChanged
        Select Case ComboBox_langue.SelectedIndex
            Case 0 'FR
                LangAppli = "FR"
            Case 1 'DE
                LangAppli = "DE"
            Case 2
                LangAppli = "EN"
        End Select
    End Sub

End Class
