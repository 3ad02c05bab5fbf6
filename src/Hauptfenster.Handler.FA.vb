Partial Public Class Hauptfenster

    '--- Funktionsanalyse ---
    Private Sub tbFAName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFAName.Leave
        ' Mit einem Namen werden Hauptfunktion und Komponenten freigegeben.
        If tbFAName.Text <> "" Then
            rtbFAHfkt.Enabled = True
            dgvFAKompKomp.Enabled = True
            dgvFAKompSuper.Enabled = True
        End If
    End Sub

    Private Sub cmdFAKomp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAKomp.Click
        FA.Interac()
    End Sub

    ' Die eingetippten Markierungen bekommen ihre Farbe: "+" grün, "-" rot, sonst keine.
    ' Beschriftungen, grauer Rand und Diagonale behalten ihre Schattierung.
    Private Sub MarkierungenFaerben(ByVal Matrix As DataGridView)
        For Each Zeile As DataGridViewRow In Matrix.Rows
            For Each Zelle As DataGridViewCell In Zeile.Cells
                If Zelle.ColumnIndex > 0 And Zelle.Style.BackColor <> Color.Gray And Zelle.Style.BackColor <> Color.LightGray Then
                    If Zelle.Value = "+" Then
                        Zelle.Style.BackColor = Color.Green
                    ElseIf Zelle.Value = "-" Then
                        Zelle.Style.BackColor = Color.Red
                    Else
                        Zelle.Style.BackColor = Color.Empty
                    End If
                End If
            Next
        Next
    End Sub

    Private Sub tcFA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcFA.SelectedIndexChanged
        If tcFA.SelectedTab Is TabFunkMod Then
            MarkierungenFaerben(dgvFAInt)
            FA.Modell()
        End If
    End Sub

    Private Sub cbFAFktTraeger_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFAFktTraeger.SelectedIndexChanged
        FA.Suchen()
    End Sub

    Private Sub cmdFAadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAadd.Click
        lvFktmod.Items.Add(cbFAFktTraeger.Text).SubItems.AddRange(New String() {tbFAinterag.Text, cbFAObjDerFkt.Text})
    End Sub

    Private Sub cmdFAWeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAWeg.Click
        For Each Zeile As ListViewItem In lvFktmod.SelectedItems.Cast(Of ListViewItem).ToList
            Zeile.Remove()
        Next
    End Sub

    Private Sub cmdFASave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFASave.Click
        FA.Save()
    End Sub

    Private Sub cmdFAKompAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAKompAnz.Click
        FA.InteracAnz()
    End Sub

    Private Sub tcFAAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcFAAnz.SelectedIndexChanged
        If tcFAAnz.SelectedTab Is TabFunkModAnz Then
            MarkierungenFaerben(dgvFAIntAnz)
            FA.ModellAnz()
        End If
    End Sub

    Private Sub cbFAFktTraegerAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFAFktTraegerAnz.SelectedIndexChanged
        FA.SuchenAnz()
    End Sub

    Private Sub cmdFAaddAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAaddAnz.Click
        lvFktmodAnz.Items.Add(cbFAFktTraegerAnz.Text).SubItems.AddRange(New String() {tbFAinteragAnz.Text, cbFAObjDerFktAnz.Text})
    End Sub

    Private Sub cmdFAWegAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAWegAnz.Click
        For Each Zeile As ListViewItem In lvFktmodAnz.SelectedItems.Cast(Of ListViewItem).ToList
            Zeile.Remove()
        Next
    End Sub

    Private Sub cmdFAChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAChange.Click
        FA.change()
    End Sub

    Private Sub cmdFABack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFABack.Click
        pnlFAAnz.Visible = False
        pnlFA.Visible = True
    End Sub

    Private Sub cmdFAAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAAufg.Click
        AufgabeFreiDef.Show()
    End Sub
End Class
