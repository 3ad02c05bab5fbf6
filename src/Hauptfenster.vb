<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Hauptfenster
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so the Handles clauses further down can attach to
    ''' them. A name ending in Anz marks the display-side twin of an input control, and it gets its
    ''' own ...Anz handler.
    ''' </summary>
    Friend WithEvents lbFAactionAnz As System.Windows.Forms.Label
    Friend WithEvents cmdFAaddAnz As System.Windows.Forms.Button
    Friend WithEvents cbFAObjDerFktAnz As System.Windows.Forms.ComboBox
    Friend WithEvents tbFAinteragAnz As System.Windows.Forms.TextBox
    Friend WithEvents cbFAFktTraegerAnz As System.Windows.Forms.ComboBox
    Friend WithEvents lbFAAnz As System.Windows.Forms.Label
    Friend WithEvents dgvFAFunkAnz As System.Windows.Forms.DataGridView
    Friend WithEvents cmdFAWegAnz As System.Windows.Forms.Button
    ''' <summary>
    ''' lvFktmodAnz gets its rows from cmdFAaddAnz_Click: the function carrier is the item text, and
    ''' the interaction and the object are its two sub-items. cmdFAWegAnz_Click removes the selected
    ''' rows.
    ''' </summary>
    Friend WithEvents lvFktmodAnz As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdProjEFDB As System.Windows.Forms.Button
    ''' <summary>
    ''' cmdEDBBack_Click switches from pnlEDBAnz back to this input panel by hiding the one and
    ''' showing the other.
    ''' </summary>
    Friend WithEvents pnlEDB As System.Windows.Forms.Panel
    Friend WithEvents gbpEDBAufgWaehlen As System.Windows.Forms.GroupBox
    Friend WithEvents lbpEDBAufgew As System.Windows.Forms.Label
    Friend WithEvents tbEDBAufName As System.Windows.Forms.TextBox
    Friend WithEvents cmdEDBWahl As System.Windows.Forms.Button
    Friend WithEvents gbEDBLinks As System.Windows.Forms.GroupBox
    Friend WithEvents lbEDB4 As System.Windows.Forms.Label
    ''' <summary>
    ''' All eight link labels, on both panels, share llbEDB_LinkClicked. That handler passes their
    ''' visible Text to Process.Start, so the text itself must be the complete address to open.
    ''' </summary>
    Friend WithEvents llbEDB4 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDB3 As System.Windows.Forms.Label
    Friend WithEvents llbEDB3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDB2 As System.Windows.Forms.Label
    Friend WithEvents llbEDB2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDB1 As System.Windows.Forms.Label
    Friend WithEvents llbEDB1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDBLinks As System.Windows.Forms.Label
    Friend WithEvents cmdEDBSave As System.Windows.Forms.Button
    Friend WithEvents gbEDBName As System.Windows.Forms.GroupBox
    Friend WithEvents tbEDBName As System.Windows.Forms.TextBox
    Friend WithEvents lbEDB As System.Windows.Forms.Label
    Friend WithEvents pnlEDBAnz As System.Windows.Forms.Panel
    Friend WithEvents cmdEDBBack As System.Windows.Forms.Button
    Friend WithEvents cmdEDBAnzAbl As System.Windows.Forms.Button
    Friend WithEvents gbEDBAnzName As System.Windows.Forms.GroupBox
    Friend WithEvents gbEDBAnzZu As System.Windows.Forms.GroupBox
    Friend WithEvents lbTEDBZugAnz As System.Windows.Forms.Label
    Friend WithEvents gbEDBLinksAnz As System.Windows.Forms.GroupBox
    Friend WithEvents lbEDB4Anz As System.Windows.Forms.Label
    Friend WithEvents llbEDB4Anz As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDB3Anz As System.Windows.Forms.Label
    Friend WithEvents llbEDB3Anz As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDB2Anz As System.Windows.Forms.Label
    Friend WithEvents llbEDB2Anz As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDB1Anz As System.Windows.Forms.Label
    Friend WithEvents llbEDB1Anz As System.Windows.Forms.LinkLabel
    Friend WithEvents lbEDBLinksAnz As System.Windows.Forms.Label
    Friend WithEvents lbEDBAnz As System.Windows.Forms.Label
    Friend WithEvents tbEDBNameAnz As System.Windows.Forms.TextBox
    Friend WithEvents cmdEDBAnzChange As System.Windows.Forms.Button
    Friend WithEvents ReportErstellenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ' The classic and the 2003 contradiction matrix, and the open project; each is Nothing until loaded.
    Public XDoc As XDocument
    Public XDoc2003 As XDocument
    ''' <summary>
    ''' XDocDB must be loaded before the project description box loses focus or Save As is chosen.
    ''' Both handlers call members on it without testing for Nothing.
    ''' </summary>
    Public XDocDB As XDocument
    ''' <summary>
    ''' In this file only the display panels' Zurück handlers set a method's flag again; each keeps
    ''' its last value until other code changes it.
    ''' </summary>
    Public pNFDbool As Boolean
    Public TWbool As Boolean
    Public PWbool As Boolean
    Public SFAbool As Boolean
    Public EDBBool As Boolean
    Public NFDSuper As Boolean
    Public NFDSub As Boolean
    Public NFDSys As Boolean
    Public Funktion As Integer
    Public Kosten As Integer
    Public pNFDSuperJetzt As Boolean
    Public pNFDSubJetzt As Boolean
    Public Dann As String
    Public Aber As String
    Public Methode As String
    Public Untermethode As String
    Public aktuell As String

    '--- Start ---
    Private Sub Hauptfenster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Die Widerspruchsmatrizen liegen im Programmordner.
        XDoc = XDocument.Load(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Matrix.xml"))
        ' Both paths are built from the application folder rather than the working directory, so
        ' starting from another folder still finds the matrices. If either file is missing or
        ' malformed, XDocument.Load throws and the remaining steps of this handler do not run.
        XDoc2003 = XDocument.Load(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Matrix2003.xml"))
        ' links starts True. tvControll_MouseDown sets it False only for its own node assignment
        ' and then back to True, so every other selection sees True.
        links = True
        ' The window is disabled before the start dialog is shown modally. ShowDialog blocks here
        ' until that dialog closes, and the main window stays disabled until some code sets
        ' Enabled back to True.
        Me.Enabled = False
        start.ShowDialog()
    End Sub

    '--- Baum ---
    Private Sub tvControll_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvControll.AfterSelect
        ' AfterSelect is raised for mouse and keyboard selection and also for assignments to
        ' SelectedNode in code, such as the one in tvControll_MouseDown. So TreeviewClass.Treeview
        ' also runs while links is False.
        TreeviewClass.Treeview()
    End Sub

    Private Sub tvControll_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvControll.MouseDown
        ' Ein Rechtsklick wählt den Knoten für das Kontextmenü, ohne seinen Eintrag anzuzeigen.
        If e.Button = MouseButtons.Right And tvControll.GetNodeAt(e.Location) IsNot Nothing Then
            ' The assignment below raises AfterSelect synchronously, so TreeviewClass.Treeview
            ' sees links False during exactly this selection. links must be restored to True right
            ' after, or later selections would also run with it False.
            links = False
            tvControll.SelectedNode = tvControll.GetNodeAt(e.Location)
            links = True
        End If
    End Sub

    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem.Click
        ' When the menu was opened by right-clicking a node, tvControll_MouseDown has already made
        ' that node the selected one.
        Kontextmenü.löschen()
    End Sub

    '--- Menü ---
    Private Sub SpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        ' The filter is a label|pattern pair, so the dialog lists only .xml files.
        SaveFileDialog1.Filter = "XML-Datein(*.xml)|*.xml"
        ' Cancel leaves everything unchanged; on OK the project is written to the chosen file.
        ' Pfad is not changed here, so rtbProjBesch_Leave keeps saving to the previous file.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then XDocDB.Save(SaveFileDialog1.FileName)
    End Sub

    Private Sub ReportErstellenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportErstellenToolStripMenuItem1.Click
        reportfkt.htmlSchreib()
    End Sub

    ''' <summary>
    ''' Both Über menu items share this handler, and each opens About modally.
    ''' </summary>
    Private Sub ÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberToolStripMenuItem2.Click, ÜberToolStripMenuItem3.Click
        About.ShowDialog()
    End Sub

    Private Sub rtbProjBesch_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtbProjBesch.Leave
        ' The query picks each Eintrag under the Datenbank root whose ID is "Proj". Setting Value
        ' on the resulting Projekt sequence changes only the first matching Projekt element, and
        ' when there is none the assignment changes nothing.
        XDocDB.<Datenbank>.<Eintrag>.Where(Function(x) x.<ID>.Value = "Proj").<Projekt>.Value = rtbProjBesch.Text
        ' The whole project is written back to Pfad on every Leave of the description box, even
        ' when the text did not change. So Pfad must already name a file that can be written.
        XDocDB.Save(Pfad)
    End Sub

    '--- Willkommen ---
    Private Sub cmdProjNFD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjNFD.Click
        ' The Willkommen buttons only forward to the Proj method of the same name. The Aufgabe and
        ' Idee buttons open the free-definition forms instead.
        Proj.NFD()
    End Sub

    Private Sub cmdProjFA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjFA.Click
        Proj.FA()
    End Sub

    Private Sub cmdProjIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjIV.Click
        Proj.IV()
    End Sub

    Private Sub cmdProjWB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjWB.Click
        Proj.WB()
    End Sub

    Private Sub cmdProjTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjTR.Click
        Proj.TR()
    End Sub

    Private Sub cmdProjFT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjFT.Click
        Proj.FT()
    End Sub

    Private Sub cmdProjPNFD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjPNFD.Click
        Proj.PNFD()
    End Sub

    Private Sub cmdProjTW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjTW.Click
        Proj.TW()
    End Sub

    Private Sub cmdProjPW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjPW.Click
        Proj.PW()
    End Sub

    Private Sub cmdProjSFA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjSFA.Click
        ' For index 0, SFAZeigen shows Standard 1.2.1 and enables only the Rechts and 4Rechts
        ' arrows, because 0 is the first standard of the first pair.
        Proj.SFA()
        ' Proj.SFA setzt Standard 1.2.1, aber nicht Modellbild und Pfeile.
        SFAZeigen(0, "")
    End Sub

    Private Sub cmdProjEFDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjEFDB.Click
        Proj.EDB()
    End Sub

    Private Sub cmdProjAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    Private Sub cmdProjIdee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjIdee.Click
        IdeeFreiDef.Show()
    End Sub

    '--- Namensfelder: Titel tragen das Kürzel ihrer Methode ("NFD: ", "PNFD: ", "FA: ", ...) ---
    Private Function Kürzel(ByVal Feld As TextBox) As String
        ' tbNFDName und tbNFDNameAnz geben "NFD: ", tbpNFDName gibt "PNFD: ".
        Return UCase(Split(Mid(Feld.Name, 3), "Name")(0)) & ": "
    End Function

    ''' <summary>
    ''' sender is used as Object, and its Text and Name are bound late, which needs Option Strict
    ''' Off. tbNFDName and tbpNFDName also have their own Leave handlers; those only test for an
    ''' empty text, so the order in which the two handlers run does not change the outcome.
    ''' </summary>
    Private Sub Name_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNFDName.Leave, tbNFDNameAnz.Leave, tbpNFDName.Leave, tbpNFDNameAnz.Leave, tbFAName.Leave, tbFANameAnz.Leave, tbIVName.Leave, tbIVNameAnz.Leave, tbWBName.Leave, tbWBNameAnz.Leave, tbTRName.Leave, tbTRNameAnz.Leave, tbFTName.Leave, tbFTNameAnz.Leave, tbTWName.Leave, tbTWNameAnz.Leave, tbPWName.Leave, tbPWNameAnz.Leave, tbSFAName.Leave, tbSFANameAnz.Leave
        ' Kürzel takes the control name from its third character up to "Name" and upper-cases it,
        ' so tbFANameAnz gives "FA: " and tbSFAName gives "SFA: ". An empty box stays empty, a
        ' text already starting with the prefix is left alone, and "Bohrer" becomes "FA: Bohrer".
        ' StartsWith is case-sensitive, so "fa: x" gets a second prefix, and renaming one of these
        ' text boxes changes its prefix.
        If sender.Text <> "" And Not sender.Text.StartsWith(Kürzel(sender)) Then sender.Text = Kürzel(sender) & sender.Text
    End Sub

    Private Sub NameAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNFDNameAnz.Click, tbpNFDNameAnz.Click, tbFANameAnz.Click, tbIVNameAnz.Click, tbWBNameAnz.Click, tbTRNameAnz.Click, tbFTNameAnz.Click, tbTWNameAnz.Click, tbPWNameAnz.Click, tbSFANameAnz.Click
        ' Clicking a display name box strips its prefix so the bare name can be edited. For
        ' example, "FA: Bohrer" is cut after Len("FA: ") = 4 characters, taking the text from
        ' position 5 to give "Bohrer". Name_Leave puts the prefix back when focus leaves.
        If sender.Text.StartsWith(Kürzel(sender)) Then sender.Text = Mid(sender.Text, Len(Kürzel(sender)) + 1)
    End Sub

    '--- 9 Felder Denken ---
    Private Sub tbNFDName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNFDName.Leave
        ' Schritt 2: mit einem Namen öffnen sich die neun Felder und die Zeitpunkte davor und danach.
        If tbNFDName.Text = "" Then Exit Sub
        ' This handler only enables the eleven controls. Clearing the name later leaves them
        ' enabled, because the empty check exits before the loop.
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
        ' Clearing the tree selection makes a later click on the same node a real selection
        ' change, so AfterSelect fires and the entry is shown again. TreeView raises no
        ' AfterSelect when the node that is already selected is chosen again.
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdNFDAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNFDAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    '--- Problemorientiertes 9 Felder Denken ---
    Private Sub tbpNFDName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbpNFDName.Leave
        If tbpNFDName.Text = "" Then Exit Sub
        ' This is the same unlock as for 9FD, with the time boxes tbpNFDtimeSysVor and
        ' tbpNFDtimeSysNach in place of tbNFDVor and tbNFDNach.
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
        ' The pNFD, EDB and SFA display panels all open this same IdeePNFD form.
        IdeePNFD.Show()
    End Sub

    '--- Funktionsanalyse ---
    Private Sub tbFAName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFAName.Leave
        ' Mit einem Namen werden Hauptfunktion und Komponenten freigegeben.
        If tbFAName.Text <> "" Then
            ' As with the 9FD fields, these three stay enabled once a name was entered, since only
            ' a non-empty name reaches this block.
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
                ' Column 0 holds the labels and is skipped, and gray or light-gray cells keep
                ' their shading. Every other cell is recoloured on each call, so a cell that was
                ' green and is now blank goes back to Color.Empty.
                If Zelle.ColumnIndex > 0 And Zelle.Style.BackColor <> Color.Gray And Zelle.Style.BackColor <> Color.LightGray Then
                    ' Value is an Object compared late-bound with a string. A cell whose Value is
                    ' Nothing compares equal to "", so it falls through to Color.Empty.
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
        ' The matrix is coloured each time TabFunkMod is entered, so markings typed on the other
        ' tab since the last visit are coloured before FA.Modell is called.
        If tcFA.SelectedTab Is TabFunkMod Then
            MarkierungenFaerben(dgvFAInt)
            FA.Modell()
        End If
    End Sub

    Private Sub cbFAFktTraeger_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFAFktTraeger.SelectedIndexChanged
        FA.Suchen()
    End Sub

    Private Sub cmdFAadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAadd.Click
        ' The new item takes the carrier as its text, then the interaction and the object as its
        ' two sub-items, in that order. Empty fields give an item with empty texts, and the same
        ' triple can be added more than once.
        lvFktmod.Items.Add(cbFAFktTraeger.Text).SubItems.AddRange(New String() {tbFAinterag.Text, cbFAObjDerFkt.Text})
    End Sub

    Private Sub cmdFAWeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAWeg.Click
        ' ToList copies the selection first, because removing an item changes SelectedItems and
        ' would break an enumeration running directly over it.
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
            ' The order is the same as on the input side: dgvFAIntAnz is coloured first, then
            ' FA.ModellAnz is called.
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
        ' As in cmdNFDBack_Click, clearing the selection lets the same tree node be shown again.
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdFAAufg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFAAufg.Click
        AufgabeFreiDef.Show()
    End Sub

    '--- Inkrementelle Verbesserung ---
    Private Sub cbIVinh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIVinh.SelectedIndexChanged
        ' The same IV.combo call serves both panels. The combo text and the target grid are passed
        ' in: dgvIVMain here and dgvIVMainAnz on the display side.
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
            ' The first tab, index 0, never leads to WB.Komp. Every switch to any later tab calls
            ' it again, including a switch between two later tabs.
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
        ' On the display side the rule is the same: index 0 is skipped, and any later tab calls
        ' WB.KompAnz after pending painting.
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
        ' Only the first selected item is removed, and with nothing selected the click does
        ' nothing.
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
        ' The display list follows the same rule: only the first selected item goes, and an empty
        ' selection is ignored.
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

    '--- Feature Transfer ---
    ' Die beiden Basis-Optionen tragen den Namen ihres Systems (Schritt 2) und des Konkurrenzsystems
    ' (Schritt 4); FT.Save und FT.Change speichern "1 " oder "2 " mit dieser Beschriftung.
    Private Sub tbFTSys_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFTSys.TextChanged
        ' The option label follows every keystroke, and an empty system name leaves the first
        ' option without a label.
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
            ' sender is the clicked LinkLabel, so its Text is used as the address. Only a
            ' Win32Exception leads to the xdg-open retry; any other exception, or one thrown by
            ' the retry itself, propagates out of this handler.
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

    '--- Technischer Widerspruch ---
    Private Sub cmdTWNeuProb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWNeuProb.Click
        Aufgabenstellung.Show()
    End Sub

    Private Sub cbDANN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDANN.SelectedIndexChanged, cbABER.SelectedIndexChanged
        ' The DANN and ABER boxes feed the same search, so it runs again whenever either selection
        ' changes, including the first choice in each box.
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
        ' On the display side, either parameter box likewise triggers the same search on every
        ' change.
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
        tvControll.SelectedNode = Nothing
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
        ' The text box is updated before PWClass.MethodeAnz runs, so that call already sees the
        ' new method.
        tbPWMethAnz.Text = cbPWMethAnz.Text
        PWClass.MethodeAnz()
    End Sub

    Private Sub cbPWUMethAnz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPWUMethAnz.SelectedIndexChanged
        tbPWUMethAnz.Text = cbPWUMethAnz.Text
        ' Likewise, the sub-method text box is filled before PWClass.UntermethodeAnz runs.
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
        tvControll.SelectedNode = Nothing
    End Sub

    Private Sub cmdPWIdeeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPWIdeeSave.Click
        ' This button opens the same IdeeTW form as cmdTWAnzAbl_Click.
        IdeeTW.Show()
    End Sub

    '--- Stoff-Feld-Analyse ---
    ' Die fünf Standards in ihrer Reihenfolge: 1.2.1/1.2.2 und 4.1.1/4.1.2 sind Paare, 2.1.2 steht allein.
    Private SFAStandards() As String = {"Standard 1.2.1", "Standard 1.2.2", "Standard 2.1.2", "Standard 4.1.1", "Standard 4.1.2"}

    ' Zeigt den Standard Nr mit Überschrift, Text, Bildern und Pfeilen wie TreeviewClass, auf der
    ' Eingabe (Anz = "") oder der Anzeige (Anz = "Anz").
    Private Sub SFAZeigen(ByVal Nr As Integer, ByVal Anz As String)
        ' Feld searches all nested child controls for Name plus the suffix; for example,
        ' "lbSFALsgwae" with Anz "Anz" finds lbSFALsgwaeAnz. It takes the first match and returns
        ' it as Object, so Text, Image and Enabled are bound late. If no control matches, the (0)
        ' index throws.
        Dim Feld = Function(Name As String) CObj(Controls.Find(Name & Anz, True)(0))
        ' This label is the only record of the current position. cmdSFAPfeil_Click reads its text
        ' back and finds Nr with Array.IndexOf, so the label must hold exactly one of the
        ' SFAStandards names.
        Feld("lbSFALsgwae").Text = SFAStandards(Nr)
        ' Nr must lie between 0 and 4 for these inline arrays, and the two members of a pair share
        ' one group title.
        Feld("lbSFAGewName").Text = {"Standard 1.2.1 und Standard 1.2.2", "Standard 1.2.1 und Standard 1.2.2", "Standard 2.1.2", "Standard 4.1.1 und Standard 4.1.2", "Standard 4.1.1 und Standard 4.1.2"}(Nr)
        Feld("rtbSFABeschr").Text = {"Standard 1.2.1: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, das hinzufügen fremder Stoffe erlaubt ist und die Stoffe keinen direkten Kontakt benötigen, dann soll ein dritter, nach Möglichkeit leicht verfügbarer und billiger Stoff S3 zwischen die Stoffe S1 und S2 eingeführt werden.",
                                     "Standard 1.2.2: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, die Stoffe keinen direkten Kontakt benötigen aber das hinzufügen fremder Stoffe unerwünscht ist, dann soll ein dritter Stoff S‘1,2 zwischen die Stoffe S1 und S2 eingeführt werden, der eine Modifikation eines oder beider vorhandenen Stoffe darstellt.",
                                     "Standard 2.1.2: Wenn die Effektivität und Steuerbarkeit eines vollständigen Stoff-Feld-Modells erhöht werden soll und die vorhandenen Stoffe nicht ersetzt oder geändert werden dürfen, dann ist das Stoff-Feld-Modell zu verdoppeln. Ein zweites, leicht steuerbares Feld F2 wird eingeführt.",
                                     "Standard 4.1.1: Wenn eine Messung oder Erkennung in einem technischen System auszuführen ist, muss zunächst geprüft werden, ob das Problem nicht derart geändert werden kann, dass eine Messung oder Erkennung nicht mehr notwendig ist.",
                                     "Standard 4.1.2: Wenn ein Problem eine Messung oder Erkennung erfordert und es nicht möglich ist, das Problem derart zu ändern, dass keine Messung oder Erkennung notwendig ist, sollen die Eigenschaften einer Kopie des Objektes für die Messung oder Erkennung verarbeitet werden."}(Nr)
        ' The starting model image is shared within a pair (A1 for 0 and 1, A3 for 3 and 4), while
        ' each standard has its own solution image.
        Feld("pbSFASFM1").Image = {My.Resources.A1, My.Resources.A1, My.Resources.A2, My.Resources.A3, My.Resources.A3}(Nr)
        Feld("pbSFALsg").Image = {My.Resources.Lsg1, My.Resources.Lsg2, My.Resources.Lsg3, My.Resources.Lsg4, My.Resources.Lsg5}(Nr)
        ' 4Links/4Rechts wechseln zwischen den Gruppen 1.2.x, 2.1.2, 4.1.x; Links/Rechts innerhalb eines Paares.
        Feld("cmdSFA4Links").Enabled = Nr >= 2
        Feld("cmdSFA4Rechts").Enabled = Nr <= 2
        Feld("cmdSFALinks").Enabled = Nr = 1 Or Nr = 4
        Feld("cmdSFARechts").Enabled = Nr = 0 Or Nr = 3
    End Sub

    Private Sub cmdSFAPfeil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFALinks.Click, cmdSFARechts.Click, cmdSFA4Links.Click, cmdSFA4Rechts.Click, cmdSFALinksAnz.Click, cmdSFARechtsAnz.Click, cmdSFA4LinksAnz.Click, cmdSFA4RechtsAnz.Click
        ' One handler serves all eight arrows. An Anz suffix on the sender's name selects the
        ' display panel; otherwise the input panel is used.
        Dim Anz As String = If(sender.Name.EndsWith("Anz"), "Anz", "")
        ' Nr is recovered from the label that SFAZeigen last wrote, so SFAZeigen must have run on
        ' that panel before any arrow is clicked.
        Dim Nr As Integer = Array.IndexOf(SFAStandards, Controls.Find("lbSFALsgwae" & Anz, True)(0).Text)
        ' Im Paar zum Nachbarn; zwischen den Gruppen zu deren erstem Standard.
        Select Case Replace(sender.Name, "Anz", "")
            ' Links is enabled only at 1 and 4, so stepping back stays inside the pair, going from
            ' 1 to 0 or from 4 to 3. Rechts likewise moves from 0 to 1 and from 3 to 4.
            Case "cmdSFALinks" : Nr -= 1
            Case "cmdSFARechts" : Nr += 1
            ' 4Links jumps to the first standard of the previous group: from 2 to 0, and from 3 or
            ' 4 to 2.
            Case "cmdSFA4Links" : Nr = {0, 0, 0, 2, 2}(Nr)
            ' 4Rechts jumps to the first standard of the next group: from 0 or 1 to 2, and from 2
            ' to 3.
            Case "cmdSFA4Rechts" : Nr = {2, 2, 3, 3, 3}(Nr)
        End Select
        ' Showing the new standard also rewrites the label, which is what the next arrow click
        ' reads.
        SFAZeigen(Nr, Anz)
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
        tvControll.SelectedNode = Nothing
        ' Die Anzeige des Eintrags hat SFAbool gelöscht; Aufgabenstellung schreibt nur mit SFAbool in tbSFABezeichnung.
        SFAbool = True
    End Sub

    Private Sub cmdSFAAnzAbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFAAnzAbl.Click
        IdeePNFD.Show()
    End Sub

    '--- Aufgabe ---
    Private Sub cmdAufgChangeAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgChangeAnz.Click
        Aufgabe.Change()
    End Sub

    '--- Idee ---
    Private Sub cbIdeeAnzPrin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIdeeAnzPrin.SelectedIndexChanged
        ' SelectedItem is an Object that is converted to text on assignment. When the selection is
        ' cleared it is Nothing, and the box is emptied.
        tbIdeePrinAnz.Text = cbIdeeAnzPrin.SelectedItem
    End Sub

    Private Sub cmdIdeeAnzChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIdeeAnzChange.Click, cmdSFAIdeeAnzChange.Click
        ' The plain and the SFA idea display share this one change handler.
        Aufgabe.IdeeChange()
    End Sub
End Class
