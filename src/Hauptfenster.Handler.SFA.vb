Partial Public Class Hauptfenster

    '--- Stoff-Feld-Analyse ---
    ' Die fünf Standards in ihrer Reihenfolge: 1.2.1/1.2.2 und 4.1.1/4.1.2 sind Paare, 2.1.2 steht allein.
    Private SFAStandards() As String = {"Standard 1.2.1", "Standard 1.2.2", "Standard 2.1.2", "Standard 4.1.1", "Standard 4.1.2"}

    ' Zeigt den Standard Nr mit Überschrift, Text, Bildern und Pfeilen wie TreeviewClass, auf der
    ' Eingabe (Anz = "") oder der Anzeige (Anz = "Anz").
    Private Sub SFAZeigen(ByVal Nr As Integer, ByVal Anz As String)
        Dim Feld = Function(Name As String) CObj(Controls.Find(Name & Anz, True)(0))
        Feld("lbSFALsgwae").Text = SFAStandards(Nr)
        Feld("lbSFAGewName").Text = {"Standard 1.2.1 und Standard 1.2.2", "Standard 1.2.1 und Standard 1.2.2", "Standard 2.1.2", "Standard 4.1.1 und Standard 4.1.2", "Standard 4.1.1 und Standard 4.1.2"}(Nr)
        Feld("rtbSFABeschr").Text = {"Standard 1.2.1: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, das hinzufügen fremder Stoffe erlaubt ist und die Stoffe keinen direkten Kontakt benötigen, dann soll ein dritter, nach Möglichkeit leicht verfügbarer und billiger Stoff S3 zwischen die Stoffe S1 und S2 eingeführt werden.",
                                     "Standard 1.2.2: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, die Stoffe keinen direkten Kontakt benötigen aber das hinzufügen fremder Stoffe unerwünscht ist, dann soll ein dritter Stoff S‘1,2 zwischen die Stoffe S1 und S2 eingeführt werden, der eine Modifikation eines oder beider vorhandenen Stoffe darstellt.",
                                     "Standard 2.1.2: Wenn die Effektivität und Steuerbarkeit eines vollständigen Stoff-Feld-Modells erhöht werden soll und die vorhandenen Stoffe nicht ersetzt oder geändert werden dürfen, dann ist das Stoff-Feld-Modell zu verdoppeln. Ein zweites, leicht steuerbares Feld F2 wird eingeführt.",
                                     "Standard 4.1.1: Wenn eine Messung oder Erkennung in einem technischen System auszuführen ist, muss zunächst geprüft werden, ob das Problem nicht derart geändert werden kann, dass eine Messung oder Erkennung nicht mehr notwendig ist.",
                                     "Standard 4.1.2: Wenn ein Problem eine Messung oder Erkennung erfordert und es nicht möglich ist, das Problem derart zu ändern, dass keine Messung oder Erkennung notwendig ist, sollen die Eigenschaften einer Kopie des Objektes für die Messung oder Erkennung verarbeitet werden."}(Nr)
        Feld("pbSFASFM1").Image = {My.Resources.A1, My.Resources.A1, My.Resources.A2, My.Resources.A3, My.Resources.A3}(Nr)
        Feld("pbSFALsg").Image = {My.Resources.Lsg1, My.Resources.Lsg2, My.Resources.Lsg3, My.Resources.Lsg4, My.Resources.Lsg5}(Nr)
        ' 4Links/4Rechts wechseln zwischen den Gruppen 1.2.x, 2.1.2, 4.1.x; Links/Rechts innerhalb eines Paares.
        Feld("cmdSFA4Links").Enabled = Nr >= 2
        Feld("cmdSFA4Rechts").Enabled = Nr <= 2
        Feld("cmdSFALinks").Enabled = Nr = 1 Or Nr = 4
        Feld("cmdSFARechts").Enabled = Nr = 0 Or Nr = 3
    End Sub

    Private Sub cmdSFAPfeil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFALinks.Click, cmdSFARechts.Click, cmdSFA4Links.Click, cmdSFA4Rechts.Click, cmdSFALinksAnz.Click, cmdSFARechtsAnz.Click, cmdSFA4LinksAnz.Click, cmdSFA4RechtsAnz.Click
        Dim Anz As String = If(sender.Name.EndsWith("Anz"), "Anz", "")
        Dim Nr As Integer = Array.IndexOf(SFAStandards, Controls.Find("lbSFALsgwae" & Anz, True)(0).Text)
        ' Im Paar zum Nachbarn; zwischen den Gruppen zu deren erstem Standard.
        Select Case Replace(sender.Name, "Anz", "")
            Case "cmdSFALinks" : Nr -= 1
            Case "cmdSFARechts" : Nr += 1
            Case "cmdSFA4Links" : Nr = {0, 0, 0, 2, 2}(Nr)
            Case "cmdSFA4Rechts" : Nr = {2, 2, 3, 3, 3}(Nr)
        End Select
        SFAZeigen(Nr, Anz)
    End Sub

    Private Sub cmdProjSFA_Standard(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjSFA.Click
        ' Proj.SFA setzt Standard 1.2.1, aber nicht Modellbild und Pfeile.
        SFAZeigen(0, "")
    End Sub

    Private Sub cmdSFANewProb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFANewProb.Click
        Aufgabenstellung.Show()
    End Sub

    Private Sub cmdSFASave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFASave.Click
        SFA.Save()
    End Sub

    Private Sub cmdSFAAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFAAnz.Click
        SFA.Change()
    End Sub

    Private Sub cmdSFABack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFABack.Click
        pnlSFAAnz.Visible = False
        pnlSFA.Visible = True
        ' Die Anzeige des Eintrags hat SFAbool gelöscht; Aufgabenstellung schreibt nur mit SFAbool in tbSFABezeichnung.
        SFAbool = True
    End Sub

    Private Sub cmdSFAAnzAbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFAAnzAbl.Click
        IdeePNFD.Show()
    End Sub
End Class
