''' <summary>
''' Drives WindowsApplication1.Form1 through its buttons and checks the text each click leaves in
''' txtRetour. Each test builds its own shown form, so no session or entry numbering carries over
''' between tests. Within one test, btnLoad comes before btnCreerSaisie for an entry to be accepted,
''' and entries are numbered in creation order from 1.
''' </summary>
Public Class Form1Tests

    ' A real window, shown so that PerformClick reaches its buttons.
    Private Function NewForm() As WindowsApplication1.Form1
        Dim f As New WindowsApplication1.Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub LoadAnswersWithUserAndPath()
        Using f = NewForm()
            f.edtUser.Text = "Dupont"
            f.edtCheminDLL.Text = "C:\Appli\SAV"
            f.btnLoad.PerformClick()
            Assert.Contains("Dupont", f.txtRetour.Text)
            Assert.Contains("C:\Appli\SAV", f.txtRetour.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreerSaisieNumbersEntriesAndSendsFields()
        Using f = NewForm()
            f.btnLoad.PerformClick()
            f.edtInformation.Text = "Pose"
            f.btnCreerSaisie.PerformClick()
            ' The dossier part is empty because no switch was clicked; every value except
            ' information is what the form holds untouched.
            Assert.Equal("Saisie n°1 créée : dossier , chantier 00000001, date 25/03/2015, élément R1G1020604028, quantité 7 U, " &
                         "déboursé 33, salarié 10101, MO MOCHANTIER_38, temps 8 h, facturable oui, information Pose", f.txtRetour.Text)
            ' An empty quantity is expected to come through as 0 rather than fail, and the
            ' unchecked box as "non".
            f.edtQuantite.Text = ""
            f.cbxFacturable.Checked = False
            f.btnCreerSaisie.PerformClick()
            ' Numbering continues within the same session, so this second entry is number 2.
            Assert.StartsWith("Saisie n°2 créée", f.txtRetour.Text)
            Assert.Contains("quantité 0 U", f.txtRetour.Text)
            Assert.Contains("facturable non", f.txtRetour.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchThenCreerSaisieNamesTheDossier()
        Using f = NewForm()
            f.btnLoad.PerformClick()
            f.edtDossier.Text = "DOS_B"
            f.btnSwitch.PerformClick()
            f.btnCreerSaisie.PerformClick()
            Assert.Contains("dossier DOS_B,", f.txtRetour.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnloadThenCreerSaisieSaysNotConnected()
        Using f = NewForm()
            f.btnLoad.PerformClick()
            f.btnUnload.PerformClick()
            f.btnCreerSaisie.PerformClick()
            Assert.Equal("Non connecté : saisie non créée", f.txtRetour.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreerSaisieErrorsShowTheMessage()
        Using f = NewForm()
            ' Before any Load, the click must still leave some message rather than an empty box.
            f.btnCreerSaisie.PerformClick()
            Assert.NotEqual("", f.txtRetour.Text)
            f.btnLoad.PerformClick()
            f.edtQuantite.Text = "sept"
            ' A non-numeric quantity must produce a message quoting the bad text while the form
            ' stays open.
            f.btnCreerSaisie.PerformClick()
            Assert.Contains("sept", f.txtRetour.Text)
            Assert.True(f.Visible)
        End Using
    End Sub

End Class
