''' <summary>
''' Stores the language picked in ComboBox_langue in the public LangAppli field and opens FormPopPuP
''' or FormAideEnvoi as modal dialogs owned by this form. Each dialog is disposed once it closes.
''' </summary>
Public Class FormSaisie

    ' Language chosen in ComboBox_langue ("FR", "DE" or "EN"); empty until a language is chosen.
    Public LangAppli As String = ""

    ''' <summary>
    ''' Indexes outside 0 to 2, including -1 when the selection is cleared, match no case, so
    ''' LangAppli keeps its previous value.
    ''' </summary>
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

    Private Sub Button_Info_Click(sender As Object, e As EventArgs) Handles Button_Info.Click
        ' ShowDialog only hides the form on close, so Using is what disposes it.
        Using f As New FormPopPuP
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Button_AideEnvoi_Click(sender As Object, e As EventArgs) Handles Button_AideEnvoi.Click
        Using f As New FormAideEnvoi
            f.ShowDialog(Me)
        End Using
    End Sub

End Class
