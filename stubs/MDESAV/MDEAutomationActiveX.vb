' Stand-in for the estimating application's ActiveX automation DLL (MDESAV.MDEAutomationActiveX).
' The real one needs that application and COM, neither of which this machine has.
' It signs no one in: Load opens a session in memory, and the entries are kept in that session.
Public Class MDEAutomationActiveX

    Private sDossier As String = ""
    Private lstSaisies As List(Of String) ' Nothing while no session is open

    Public Sub Load(chemin As String, user As String, password As String, ByRef sRetour As String)
        lstSaisies = New List(Of String)
        sRetour = "Session ouverte pour " & user & " sur " & chemin
    End Sub

    Public Sub Unload()
        lstSaisies = Nothing
    End Sub

    Public Sub SwitchDossier(dossier As String)
        sDossier = dossier
    End Sub

    Public Sub CreerSaisieRegie(chantier As String, dateDemande As String, element As String, quantite As Double, unite As String,
                                debourse As Double, salarie As String, mo As String, tempsH As Double, facturable As Integer,
                                information As String, ByRef sRetour As String)
        If lstSaisies Is Nothing Then
            sRetour = "Non connecté : saisie non créée"
            Return
        End If
        lstSaisies.Add("dossier " & sDossier & ", chantier " & chantier & ", date " & dateDemande & ", élément " & element &
                       ", quantité " & quantite & " " & unite & ", déboursé " & debourse & ", salarié " & salarie &
                       ", MO " & mo & ", temps " & tempsH & " h, facturable " & If(facturable <> 0, "oui", "non") &
                       ", information " & information)
        sRetour = "Saisie n°" & lstSaisies.Count & " créée : " & lstSaisies(lstSaisies.Count - 1)
    End Sub

End Class
