''' <summary>
''' Windows form that drives a single MDESAV.MDEAutomationActiveX object held in p and shows each
''' outcome in txtRetour. The Load button creates that object and must run before the entry or
''' folder-switch buttons are used; p is Nothing until then. Entry creation calls p without a
''' Nothing check, so the resulting exception message is shown instead. Closing the form unloads p.
''' </summary>
Public Class Form1

    Private p As MDESAV.MDEAutomationActiveX

    Private Sub btnCreerSaisie_Click(sender As Object, e As EventArgs) Handles btnCreerSaisie.Click
        Try
            Dim sRetour As String = ""

            ' Blank numeric fields become 0 so CDbl below does not fail on an empty string; other
            ' non-numeric text still throws and is caught.
            If edtQuantite.Text = "" Then edtQuantite.Text = 0
            If edtDebourse.Text = "" Then edtDebourse.Text = 0
            If edtTempsH.Text = "" Then edtTempsH.Text = 0


            ' Bounds 1 To 1 run the body exactly once.
            For i As Integer = 1 To 1

                ' Int(True) is 1, so a checked box sends 1 and an unchecked one sends 0.
                p.CreerSaisieRegie(edtChantier.Text, edtDateDemandeString.Text, edtElement.Text, CDbl(edtQuantite.Text), edtUnite.Text, CDbl(edtDebourse.Text),
                                           edtSalarie.Text, edtMO.Text, edtTempsH.Text, Int(cbxFacturable.Checked), edtInformation.Text, sRetour)

                txtRetour.Text = sRetour

            Next

        Catch ex As Exception
            txtRetour.Text = ex.Message
        End Try
    End Sub


    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        ' Reloading unloads the previous instance before replacing it.
        If Not IsNothing(p) Then p.Unload()
        p = New MDESAV.MDEAutomationActiveX
        Dim sRetour As String = ""
        p.Load(edtCheminDLL.Text, edtUser.Text, edtPassword.Text, sRetour)
        txtRetour.Text = sRetour
    End Sub

    Private Sub btnUnload_Click(sender As Object, e As EventArgs) Handles btnUnload.Click
        ' Unload keeps the reference in p, so a later Unload or closing calls Unload on it again.
        If Not IsNothing(p) Then p.Unload()
    End Sub

    Private Sub btnSwitch_Click(sender As Object, e As EventArgs) Handles btnSwitch.Click
        If Not IsNothing(p) Then p.SwitchDossier(edtDossier.Text)
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not IsNothing(p) Then p.Unload()
    End Sub

End Class
