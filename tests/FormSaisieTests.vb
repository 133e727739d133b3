Imports System.Globalization
Imports System.Linq
Imports System.Resources
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Saisie is the project's default FormSaisie instance, so the combo selection and LangAppli can
''' carry from one test to the next; each test sets both before asserting.
''' </summary>
Public Class FormSaisieTests

    ''' <summary>
    ''' This is the label text the dialogs are expected to show when no usable language is selected.
    ''' </summary>
    Private Const TexteFrancais As String = "IMPORTANT : La clé de « My Solar Projet » qui vous sera adressée fonctionnera uniquement sur l’ordinateur à partir duquel vous effectuez votre demande de licence. Cette licence est nominative. "

    Private ReadOnly Saisie As Outils_enregistrement_soft.FormSaisie = Global.Outils_enregistrement_soft.My.MyProject.Forms.FormSaisie

    Public Sub New()
        Saisie.Show()
    End Sub

    <Theory>
    <InlineData(0, "FR")>
    <InlineData(1, "DE")>
    <InlineData(2, "EN")>
    Public Sub ChoisirUneLangueRegleLangAppli(index As Integer, langue As String)
        ' Setting SelectedIndex in code raises SelectedIndexChanged, so LangAppli is updated
        ' before the assertion runs.
        Saisie.ComboBox_langue.SelectedIndex = index
        Assert.Equal(langue, Saisie.LangAppli)
    End Sub

    ' Clicks the button on FormSaisie, reads the modal dialog's name, label and title, then clicks its OK.
    ' Returns Nothing when no dialog was shown or OK did not close it.
    Private Function Ouvrir(bouton As Button) As String()
        Dim lu As String() = Nothing
        Dim fois As Integer = 0
        ' A Windows Forms timer ticks through the message loop, and ShowDialog keeps pumping that
        ' loop while PerformClick blocks, so the ticks can inspect the open dialog.
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick,
            Sub()
                Dim dialogue = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Modal)
                ' Ticks that run before the dialog appears do nothing.
                If dialogue Is Nothing Then Return
                fois += 1
                ' A second tick means OK left the dialog open, so the result is discarded and
                ' setting DialogResult closes the dialog so the test cannot hang.
                If fois = 1 Then
                    ' Single throws unless the dialog has exactly one Label and one Button.
                    lu = {dialogue.Name, dialogue.Controls.OfType(Of Label)().Single().Text, dialogue.Text}
                    dialogue.Controls.OfType(Of Button)().Single().PerformClick()
                Else
                    lu = Nothing
                    dialogue.DialogResult = DialogResult.Cancel
                End If
            End Sub
        minuterie.Start()
        bouton.PerformClick()
        minuterie.Dispose()
        Return lu
    End Function

    Private Function Bouton(dialogue As String) As Button
        ' Any name other than FormPopPuP selects Button_AideEnvoi.
        Return If(dialogue = "FormPopPuP", Saisie.Button_Info, Saisie.Button_AideEnvoi)
    End Function

    <Theory>
    <InlineData("FormPopPuP", "Label_Info_poppup", "TitreFormPoppup", 0, "FR", "fr-FR")>
    <InlineData("FormPopPuP", "Label_Info_poppup", "TitreFormPoppup", 1, "DE", "de-DE")>
    <InlineData("FormPopPuP", "Label_Info_poppup", "TitreFormPoppup", 2, "EN", "en-US")>
    <InlineData("FormAideEnvoi", "Label_Info_AideEnvoi", "TitreFormAideEnvoi", 0, "FR", "fr-FR")>
    <InlineData("FormAideEnvoi", "Label_Info_AideEnvoi", "TitreFormAideEnvoi", 1, "DE", "de-DE")>
    <InlineData("FormAideEnvoi", "Label_Info_AideEnvoi", "TitreFormAideEnvoi", 2, "EN", "en-US")>
    Public Sub LeDialogueMontreLaLangueChoisie(dialogue As String, label As String, titre As String, index As Integer, langue As String, culture As String)
        ' The base name gets the language code appended, so "EN" reads from
        ' Outils_enregistrement_soft.ResourcesEN.
        Dim textes As New ResourceManager("Outils_enregistrement_soft.Resources" & langue, GetType(Outils_enregistrement_soft.FormSaisie).Assembly)
        Saisie.ComboBox_langue.SelectedIndex = index
        ' The combo index wins over a LangAppli that says otherwise.
        Saisie.LangAppli = If(langue = "EN", "FR", "EN")
        ' Resetting to the invariant culture makes the culture check meaningful: for index 1, the
        ' dialog path must leave "de-DE".
        CultureInfo.CurrentUICulture = CultureInfo.InvariantCulture
        Assert.Equal({dialogue, textes.GetString(label), textes.GetString(titre)}, Ouvrir(Bouton(dialogue)))
        ' The combo's language is expected to overwrite the contrary value set above.
        Assert.Equal(langue, Saisie.LangAppli)
        Assert.Equal(culture, CultureInfo.CurrentUICulture.Name)
    End Sub

    <Theory>
    <InlineData("FormPopPuP", 1, "")>
    <InlineData("FormPopPuP", -1, "DE")>
    <InlineData("FormAideEnvoi", 1, "")>
    <InlineData("FormAideEnvoi", -1, "DE")>
    Public Sub SansLangueLeDialogueGardeLeFrancais(dialogue As String, index As Integer, langue As String)
        ' Index 1 first makes the handler set "DE", which the next line replaces with "". Index -1
        ' leaves a stale "DE" with no selection.
        Saisie.ComboBox_langue.SelectedIndex = index
        Saisie.LangAppli = langue
        CultureInfo.CurrentUICulture = CultureInfo.InvariantCulture
        Assert.Equal({dialogue, TexteFrancais, "Information"}, Ouvrir(Bouton(dialogue)))
        Assert.Equal(langue, Saisie.LangAppli)
        ' The invariant culture's Name is "", so the culture is expected to remain unchanged.
        Assert.Equal("", CultureInfo.CurrentUICulture.Name)
    End Sub

End Class
