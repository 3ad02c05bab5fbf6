Partial Public Class Hauptfenster

    '--- Inkrementelle Verbesserung ---
    Private Sub cbIVinh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIVinh.SelectedIndexChanged
        IV.combo(cbIVinh.Text, dgvIVMain)
    End Sub

    Private Sub cmdIVSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIVSave.Click
        IV.Save()
    End Sub

    Private Sub cbIVinhAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIVinhAnz.SelectedIndexChanged
        IV.combo(cbIVinhAnz.Text, dgvIVMainAnz)
    End Sub

    Private Sub cmdIVChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIVChange.Click
        IV.Change()
    End Sub

    Private Sub cmdIVBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIVBack.Click
        ' Zurück zur Eingabe: FA und Tabelle bleiben, nur der Name ist nach dem Speichern leer.
        pnlIVAnz.Visible = False
        pnlIV.Visible = True
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdIVAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIVAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    '--- Wertanalytische Betrachtung ---
    Private Sub cbWBinh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWBinh.SelectedIndexChanged
        WB.combo()
    End Sub

    Private Sub tcBWMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcBWMain.SelectedIndexChanged
        ' Normierung und Grafik: das Diagramm wird direkt gezeichnet, also erst die gezeigte Seite fertig malen lassen.
        If tcBWMain.SelectedIndex > 0 Then
            Application.DoEvents()
            WB.Komp()
        End If
    End Sub

    Private Sub cmdWBSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWBSave.Click
        WB.save()
    End Sub

    Private Sub cbWBinhAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWBinhAnz.SelectedIndexChanged
        WB.comboAnz()
    End Sub

    Private Sub tcBWMainAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcBWMainAnz.SelectedIndexChanged
        If tcBWMainAnz.SelectedIndex > 0 Then
            Application.DoEvents()
            WB.KompAnz()
        End If
    End Sub

    Private Sub cmdWBChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWBChange.Click
        WB.Change()
    End Sub

    Private Sub cmdWBBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWBBack.Click
        pnlWBAnz.Visible = False
        pnlWB.Visible = True
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdWBAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWBAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    '--- Trimmen ---
    Private Sub cbTRinh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTRinh.SelectedIndexChanged
        TR.Combo()
    End Sub

    Private Sub cbTRKomp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTRKomp.SelectedIndexChanged
        TR.Kompon()
    End Sub

    Private Sub cmdTRadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRadd.Click
        TR.Add()
    End Sub

    Private Sub cmdTRrem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRrem.Click
        If lvTR.SelectedItems.Count > 0 Then lvTR.Items.Remove(lvTR.SelectedItems(0))
    End Sub

    Private Sub cmdTRSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRSave.Click
        TR.Save()
    End Sub

    Private Sub cbTRinhAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTRinhAnz.SelectedIndexChanged
        TR.ComboAnz()
    End Sub

    Private Sub cbTRKompAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTRKompAnz.SelectedIndexChanged
        TR.KomponAnz()
    End Sub

    Private Sub cmdTRaddAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRaddAnz.Click
        TR.AddAnz()
    End Sub

    Private Sub cmdTRremAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRremAnz.Click
        If lvTRAnz.SelectedItems.Count > 0 Then lvTRAnz.Items.Remove(lvTRAnz.SelectedItems(0))
    End Sub

    Private Sub cmdTRChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRChange.Click
        TR.Change()
    End Sub

    Private Sub cmdTRBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRBack.Click
        pnlTRAnz.Visible = False
        pnlTR.Visible = True
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdTRAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTRAufg.Click
        AufgabeFreiDef.Show()
    End Sub
End Class
