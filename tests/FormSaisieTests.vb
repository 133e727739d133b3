Imports Xunit

Public Class FormSaisieTests

    Private ReadOnly Saisie As Outils_enregistrement_soft.FormSaisie = Global.Outils_enregistrement_soft.My.MyProject.Forms.FormSaisie

    <Theory>
    <InlineData(0, "FR")>
    <InlineData(1, "DE")>
    <InlineData(2, "EN")>
    Public Sub ChoisirUneLangueRegleLangAppli(index As Integer, langue As String)
        Saisie.ComboBox_langue.SelectedIndex = index
        Assert.Equal(langue, Saisie.LangAppli)
    End Sub

End Class
