Partial Public Class Hauptfenster

    '--- Feature Transfer ---
    ' Die beiden Basis-Optionen tragen den Namen ihres Systems (Schritt 2) und des Konkurrenzsystems
    ' (Schritt 4); FT.Save und FT.Change speichern "1 " oder "2 " mit dieser Beschriftung.
    Private Sub tbFTSys_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFTSys.TextChanged
        rbFTBas1.Text = tbFTSys.Text
    End Sub

    Private Sub tbFTKon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFTKon.TextChanged
        rbFTBas2.Text = tbFTKon.Text
    End Sub

    Private Sub tbFTSysAnz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFTSysAnz.TextChanged
        rbFTBas1Anz.Text = tbFTSysAnz.Text
    End Sub

    Private Sub tbFTKonAnz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFTKonAnz.TextChanged
        rbFTBas2Anz.Text = tbFTKonAnz.Text
    End Sub

    Private Sub cmdFTSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTSave.Click
        FT.Save()
    End Sub

    Private Sub cmdFTChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTChange.Click
        FT.Change()
    End Sub

    Private Sub cmdFTBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTBack.Click
        pnlFTAnz.Visible = False
        pnlFT.Visible = True
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdFTAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    '--- Effektedatenbanken ---
    Private Sub cmdEDBWahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEDBWahl.Click
        Aufgabenstellung.Show()
    End Sub

    ' Die Links öffnen die Adresse, die sie zeigen, im Browser. Unter Mono startet Process.Start(Adresse)
    ' nie einen Browser (es findet xdg-open, bricht dann aber ab), dort geht die Adresse an xdg-open.
    Private Sub llbEDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbEDB1.LinkClicked, llbEDB2.LinkClicked, llbEDB3.LinkClicked, llbEDB4.LinkClicked, llbEDB1Anz.LinkClicked, llbEDB2Anz.LinkClicked, llbEDB3Anz.LinkClicked, llbEDB4Anz.LinkClicked
        Try
            Diagnostics.Process.Start(sender.Text)
        Catch ex As ComponentModel.Win32Exception
            Diagnostics.Process.Start("xdg-open", sender.Text)
        End Try
    End Sub

    Private Sub cmdEDBSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEDBSave.Click
        EDB.save()
    End Sub

    Private Sub cmdEDBAnzChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEDBAnzChange.Click
        EDB.Change()
    End Sub

    Private Sub cmdEDBBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEDBBack.Click
        pnlEDBAnz.Visible = False
        pnlEDB.Visible = True
        tvControll.SelectedNode = Nothing
        ' Die Anzeige des Eintrags hat EDBBool gelöscht; Aufgabenstellung schreibt nur mit EDBBool in tbEDBAufName.
        EDBBool = True
    End Sub

    Private Sub cmdEDBAnzAbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEDBAnzAbl.Click
        IdeePNFD.Show()
    End Sub
End Class
