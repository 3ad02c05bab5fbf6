' Lets the user pick a task. Entries with ID "Aufg" are read from the XML file at
' Hauptfenster.Pfad and their titles are listed, and selecting one shows its description.
' Confirming copies the title into whichever of Hauptfenster's input boxes its flags select, then
' closes the form. The form can instead hide itself and open AufgabeFreiDef.
Imports WindowsApplication.Hauptfenster
Imports System.Xml.Linq

Public Class Aufgabenstellung

    Private XDocAufWahl As XDocument

    Private Sub Aufgabenstellung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads its own copy from disk on each load, so only entries already saved to the file are
        ' listed.
        XDocAufWahl = XDocument.Load(Hauptfenster.Pfad)
        Einlesen()
    End Sub

    Function Einlesen()
        Dim querry = From T In XDocAufWahl...<Datenbank>...<Eintrag> _
                     Where T...<ID>.Value = "Aufg" _
                     Select T...<Titel>.Value
        liTitel.DataSource = querry.ToList
    End Function

    Private Sub liTitel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liTitel.SelectedIndexChanged
        ' Matches by title alone, whatever the ID; if several entries share the title, the Value
        ' axis returns the first one's description.
        Dim querry2 = From B In XDocAufWahl...<Datenbank>...<Eintrag> _
                      Where B...<Titel>.Value = liTitel.SelectedItem _
                      Select B
        Me.rtbBeschr.Text = querry2...<Beschreibung>.Value
    End Sub

    Private Sub cmdAuswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAuswahl.Click
        ' Flags are tested in this order and only the first true one receives the title; if none
        ' is set, nothing is copied but the form still closes.
        If Hauptfenster.EDBBool = True Then
            Hauptfenster.tbEDBAufName.Text = liTitel.SelectedItem
        ElseIf Hauptfenster.pNFDbool = True Then
            Hauptfenster.tbpNFDAufName.Text = liTitel.SelectedItem
        ElseIf Hauptfenster.TWbool = True Then
            Hauptfenster.tbTWBezeichnung.Text = liTitel.SelectedItem
        ElseIf Hauptfenster.PWbool = True Then
            Hauptfenster.tbPWBezeichnung.Text = liTitel.SelectedItem
        ElseIf Hauptfenster.SFAbool = True Then
            Hauptfenster.tbSFABezeichnung.Text = liTitel.SelectedItem
        End If
        Me.Close()
    End Sub

    Private Sub cmdNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNeu.Click
        AufgabeFreiDef.Show()
        Me.Visible = False
    End Sub
End Class
