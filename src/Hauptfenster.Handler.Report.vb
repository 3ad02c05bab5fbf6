Partial Public Class Hauptfenster

    '--- Datei ---
    Private Sub ReportErstellenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportErstellenToolStripMenuItem1.Click
        reportfkt.rtbSchreib()
    End Sub
End Class
