Partial Public Class Hauptfenster

    '--- 9 Felder Denken ---
    Private Sub tbNFDName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNFDName.Leave
        ' Schritt 2: mit einem Namen öffnen sich die neun Felder und die Zeitpunkte davor und danach.
        If tbNFDName.Text = "" Then Exit Sub
        For Each Feld As Control In {rtbNFDSysJetzt, rtbNFDSuperJetzt, rtbNFDSubJetzt, tbNFDVor, rtbNFDSysVor, rtbNFDSuperVor, rtbNFDSubVor, tbNFDNach, rtbNFDSysNach, rtbNFDSuperNach, rtbNFDSubNach}
            Feld.Enabled = True
        Next
    End Sub

    Private Sub cmdPFDSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPFDSave.Click
        NFD.Save()
    End Sub

    Private Sub cmdNFDChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNFDChange.Click
        NFD.Change()
    End Sub

    Private Sub cmdNFDBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNFDBack.Click
        ' Die Felder bleiben gefüllt, so entsteht mit einem neuen Namen ein weiteres 9FD.
        pnl9FDAnz.Visible = False
        pnl9FD.Visible = True
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdNFDAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNFDAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    '--- Problemorientiertes 9 Felder Denken ---
    Private Sub tbpNFDName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbpNFDName.Leave
        If tbpNFDName.Text = "" Then Exit Sub
        For Each Feld As Control In {rtbp9FDSysJetzt, rtbp9FDSuperJetzt, rtbp9FDSubJetzt, tbpNFDtimeSysVor, rtbp9FDSysVor, rtbp9FDSuperVor, rtbp9FDSubVor, tbpNFDtimeSysNach, rtbp9FDSysNach, rtbp9FDSuperNach, rtbp9FDSubNach}
            Feld.Enabled = True
        Next
    End Sub

    Private Sub cmdpNFDWahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpNFDWahl.Click
        Aufgabenstellung.Show()
    End Sub

    Private Sub cmdpNFDSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpNFDSave.Click
        pNFD.pNFDSpeichern()
    End Sub

    Private Sub cmdpNFDAnzChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpNFDAnzChange.Click
        pNFD.nNFDÄndSpeichern()
    End Sub

    Private Sub cmdPNFDBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPNFDBack.Click
        ' Die Anzeige hat pNFDbool gelöscht; die Eingabe nimmt wieder eine gewählte Problemstellung an.
        pnlpNFDAnz.Visible = False
        pnlpNFD.Visible = True
        pNFDbool = True
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdpNFDAnzAbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpNFDAnzAbl.Click
        IdeePNFD.Show()
    End Sub
End Class
