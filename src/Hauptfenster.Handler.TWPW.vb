Partial Public Class Hauptfenster

    '--- Technischer Widerspruch ---
    Private Sub cmdTWNeuProb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWNeuProb.Click
        Aufgabenstellung.Show()
    End Sub

    Private Sub cbDANN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDANN.SelectedIndexChanged, cbABER.SelectedIndexChanged
        TWClass.PrinSuchen()
    End Sub

    Private Sub cbTW2003_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTW2003.CheckedChanged
        TWClass.F2003()
    End Sub

    Private Sub cmdTWSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWSave.Click
        TWClass.TWSpeicher()
    End Sub

    Private Sub cbTW2003Anz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTW2003Anz.CheckedChanged
        TWClass.F2003Anz()
    End Sub

    Private Sub cbPara1Anz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPara1Anz.SelectedIndexChanged, cbPara2Anz.SelectedIndexChanged
        TWClass.PrinSuchenAnz()
    End Sub

    Private Sub cmdTWAnzChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWAnzChange.Click
        TWClass.TWAendSpeichern()
    End Sub

    Private Sub cmdTWBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWBack.Click
        ' Zurück zur Eingabe für einen weiteren Widerspruch; mehrfach bleibt gesetzt und nummeriert ihn.
        TWbool = True
        pnlTWAnz.Visible = False
        pnlTW.Visible = True
    End Sub

    Private Sub cmdTWAnzAbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWAnzAbl.Click
        IdeeTW.Show()
    End Sub

    '--- Physikalischer Widerspruch ---
    Private Sub cmdPWNewProb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPWNewProb.Click
        Aufgabenstellung.Show()
    End Sub

    Private Sub cbMethode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMethode.SelectedIndexChanged
        PWClass.Methode()
    End Sub

    Private Sub cbUntermethode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUntermethode.SelectedIndexChanged
        PWClass.Untermethode()
    End Sub

    Private Sub cmdPWSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPWSave.Click
        PWClass.PWSpeichern()
    End Sub

    Private Sub cbPWMethAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPWMethAnz.SelectedIndexChanged
        tbPWMethAnz.Text = cbPWMethAnz.Text
        PWClass.MethodeAnz()
    End Sub

    Private Sub cbPWUMethAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPWUMethAnz.SelectedIndexChanged
        tbPWUMethAnz.Text = cbPWUMethAnz.Text
        PWClass.UntermethodeAnz()
    End Sub

    Private Sub cmdChangePWAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangePWAnz.Click
        PWClass.PWAendSpeichern()
    End Sub

    Private Sub cmdPWBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPWBack.Click
        ' Zurück zur Eingabe für einen weiteren Widerspruch; mehrfach bleibt gesetzt und nummeriert ihn.
        PWbool = True
        pnlPWAnz.Visible = False
        pnlPW.Visible = True
    End Sub

    Private Sub cmdPWIdeeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPWIdeeSave.Click
        IdeeTW.Show()
    End Sub
End Class
