''' <summary>
''' Shows a pop-up message whose title and label follow FormSaisie's language combo box. It follows
''' the same load logic as the help dialog: the combo index picks a Set method that fills both texts
''' from one resource set, rewrites FormSaisie.LangAppli, and switches the cultures. OK closes it.
''' </summary>
Public Class FormPopPuP

    Private Sub FormPopPuP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Nothing is localised until LangAppli holds some value. An empty string leaves the
        ' designer texts in place.
        If FormSaisie.LangAppli <> "" Then
            Select Case FormSaisie.ComboBox_langue.SelectedIndex
                Case 0 'FR
                    FormSaisie.LangAppli = "FR"
                    Call SetFrancais()
                    ' ChangeUICulture and ChangeCulture set the current thread's UI and formatting
                    ' cultures, so this choice outlives the pop-up.
                    My.Application.ChangeUICulture("fr-FR")
                    My.Application.ChangeCulture("fr-FR")
                Case 1 'DE
                    FormSaisie.LangAppli = "DE"
                    Call SetAllemand()
                    My.Application.ChangeUICulture("de-DE")
                    My.Application.ChangeCulture("de-DE")
                ' Index 2 is English with en-US. Index 1 is German, so adding a language means
                ' keeping this order aligned with the combo box items.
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
        Me.Label_Info_poppup.Text = My.Resources.ResourcesFR.Label_Info_poppup
        Me.Text = My.Resources.ResourcesFR.TitreFormPoppup
    End Sub

    Public Sub SetAnglais()
        Me.Label_Info_poppup.Text = My.Resources.ResourcesEN.Label_Info_poppup
        Me.Text = My.Resources.ResourcesEN.TitreFormPoppup
    End Sub

    Public Sub SetAllemand()
        Me.Label_Info_poppup.Text = My.Resources.ResourcesDE.Label_Info_poppup
        Me.Text = My.Resources.ResourcesDE.TitreFormPoppup
    End Sub
End Class
