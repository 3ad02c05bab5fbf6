Partial Public Class Hauptfenster

    '--- Aufgabe ---
    Private Sub cmdAufgChangeAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgChangeAnz.Click
        Aufgabe.Change()
    End Sub

    '--- Idee ---
    Private Sub cbIdeeAnzPrin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIdeeAnzPrin.SelectedIndexChanged
        tbIdeePrinAnz.Text = cbIdeeAnzPrin.SelectedItem
    End Sub

    Private Sub cmdIdeeAnzChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIdeeAnzChange.Click, cmdSFAIdeeAnzChange.Click
        Aufgabe.IdeeChange()
    End Sub
End Class
