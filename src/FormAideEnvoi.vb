''' <summary>
''' Shows a help dialog whose title and label follow the language chosen in FormSaisie. On load, the
''' selected index of FormSaisie's language combo box picks one of three Set methods, which read
''' both texts from that language's resource set, and it also updates FormSaisie.LangAppli and the
''' application cultures. The OK button only closes the dialog.
''' </summary>
Public Class FormAideEnvoi

    Private Sub FormAideEnvoi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty LangAppli skips all of this, so the dialog keeps its designer texts and the
        ' current cultures stay as they are.
        If FormSaisie.LangAppli <> "" Then
            ' The index order is FR, DE, EN, so index 1 gives German, not English. Any other
            ' index, such as -1 when nothing is selected, changes nothing.
            Select Case FormSaisie.ComboBox_langue.SelectedIndex
                Case 0 'FR
                    FormSaisie.LangAppli = "FR"
                    Call SetFrancais()
                    My.Application.ChangeUICulture("fr-FR")
                    My.Application.ChangeCulture("fr-FR")
                Case 1 'DE
                    FormSaisie.LangAppli = "DE"
                    Call SetAllemand()
                    My.Application.ChangeUICulture("de-DE")
                    My.Application.ChangeCulture("de-DE")
                Case 2
                    FormSaisie.LangAppli = "EN"
                    Call SetAnglais()
                    My.Application.ChangeUICulture("en-US")
                    My.Application.ChangeCulture("en-US")
            End Select
        End If
    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub

    Public Sub SetFrancais()
        Me.Label_Info_AideEnvoi.Text = My.Resources.ResourcesFR.Label_Info_AideEnvoi
        Me.Text = My.Resources.ResourcesFR.TitreFormAideEnvoi
    End Sub

    Public Sub SetAnglais()
        Me.Label_Info_AideEnvoi.Text = My.Resources.ResourcesEN.Label_Info_AideEnvoi
        Me.Text = My.Resources.ResourcesEN.TitreFormAideEnvoi
    End Sub

    Public Sub SetAllemand()
        Me.Label_Info_AideEnvoi.Text = My.Resources.ResourcesDE.Label_Info_AideEnvoi
        Me.Text = My.Resources.ResourcesDE.TitreFormAideEnvoi
    End Sub

End Class
