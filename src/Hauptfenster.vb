<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Hauptfenster
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbFAactionAnz As System.Windows.Forms.Label
    Friend WithEvents cmdFAaddAnz As System.Windows.Forms.Button
    Friend WithEvents cbFAObjDerFktAnz As System.Windows.Forms.ComboBox
    Friend WithEvents tbFAinteragAnz As System.Windows.Forms.TextBox
    Friend WithEvents cbFAFktTraegerAnz As System.Windows.Forms.ComboBox
    Friend WithEvents lbFAAnz As System.Windows.Forms.Label
    Friend WithEvents dgvFAFunkAnz As System.Windows.Forms.DataGridView
    Friend WithEvents cmdFAWegAnz As System.Windows.Forms.Button
    Friend WithEvents lvFktmodAnz As System.Windows.Forms.ListView
    ''' <summary>
    ''' These three headers describe ListView columns as well, not grid columns.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdProjEFDB As System.Windows.Forms.Button
    Friend WithEvents pnlEDB As System.Windows.Forms.Panel
    Friend WithEvents gbpEDBAufgWaehlen As System.Windows.Forms.GroupBox
    Friend WithEvents lbpEDBAufgew As System.Windows.Forms.Label
    Friend WithEvents tbEDBAufName As System.Windows.Forms.TextBox
    Friend WithEvents cmdEDBWahl As System.Windows.Forms.Button
    Friend WithEvents gbEDBLinks As System.Windows.Forms.GroupBox
    Friend WithEvents lbEDB4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LinkLabel does not open anything by itself. A click only raises LinkClicked, and the
    ''' action depends entirely on whatever handler is attached to that event.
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
    ''' <summary>
    ''' Like the editable link labels above, these only raise LinkClicked when clicked.
    ''' </summary>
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
    ''' <summary>
    ''' Button1 has a generic name, so its purpose is only visible from the handler attached to its
    ''' Click event.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' These three documents have no initializer, so each is Nothing until other code assigns it.
    ''' Reading Root, Descendants or Save on one that is still Nothing throws a
    ''' NullReferenceException, so any code that can run before a project is loaded must check for
    ''' Nothing first.
    ''' </summary>
    Public XDoc As XDocument
    ''' <summary>
    ''' XDoc2003 is a separate XDocument from XDoc. Changing one never changes the other unless code
    ''' copies elements across explicitly.
    ''' </summary>
    Public XDoc2003 As XDocument
    ''' <summary>
    ''' XDocDB is a third, independent XDocument. Like the other two, it is Nothing until assigned.
    ''' </summary>
    Public XDocDB As XDocument
    ''' <summary>
    ''' Boolean fields start as False. Nothing in this file sets or resets them, so each keeps its
    ''' last value for the lifetime of the form instance until other code changes it.
    ''' </summary>
    Public pNFDbool As Boolean
    Public TWbool As Boolean
    Public PWbool As Boolean
    Public SFAbool As Boolean
    Public EDBBool As Boolean
    Public NFDSuper As Boolean
    Public NFDSub As Boolean
    Public NFDSys As Boolean
    ''' <summary>
    ''' Integer fields start at 0. No range is enforced here, so any value that fits in an Integer
    ''' can be stored.
    ''' </summary>
    Public Funktion As Integer
    Public Kosten As Integer
    ''' <summary>
    ''' These two flags start as False, just like the other Boolean flags above.
    ''' </summary>
    Public pNFDSuperJetzt As Boolean
    Public pNFDSubJetzt As Boolean
    ''' <summary>
    ''' VB identifiers are case-insensitive. These fields share a scope with controls such as tbDann
    ''' and cbDANN, so a new member spelled "dann" or "ABER" would clash with the existing one
    ''' rather than be a separate name.
    ''' </summary>
    Public Dann As String
    Public Aber As String
    ''' <summary>
    ''' Methode and Untermethode start as Nothing. Compare them with String.IsNullOrEmpty, or with =
    ''' "" in VB, which treats Nothing as equal to an empty string, rather than calling instance
    ''' methods on them.
    ''' </summary>
    Public Methode As String
    Public Untermethode As String
    ''' <summary>
    ''' aktuell starts as Nothing, like the other String fields.
    ''' </summary>
    Public aktuell As String

    '--- Start ---
    Private Sub Hauptfenster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Die Widerspruchsmatrizen liegen im Programmordner.
        XDoc = XDocument.Load(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Matrix.xml"))
        XDoc2003 = XDocument.Load(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Matrix2003.xml"))
        links = True
        Me.Enabled = False
        start.ShowDialog()
    End Sub

    '--- Baum ---
    Private Sub tvControll_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvControll.AfterSelect
        TreeviewClass.Treeview()
    End Sub

    Private Sub tvControll_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvControll.MouseDown
        ' Ein Rechtsklick wählt den Knoten für das Kontextmenü, ohne seinen Eintrag anzuzeigen.
        If e.Button = MouseButtons.Right And tvControll.GetNodeAt(e.Location) IsNot Nothing Then
            links = False
            tvControll.SelectedNode = tvControll.GetNodeAt(e.Location)
            links = True
        End If
    End Sub

    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem.Click
        Kontextmenü.löschen()
    End Sub

    '--- Menü ---
    Private Sub SpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "XML-Datein(*.xml)|*.xml"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then XDocDB.Save(SaveFileDialog1.FileName)
    End Sub

    Private Sub ÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberToolStripMenuItem2.Click, ÜberToolStripMenuItem3.Click
        About.ShowDialog()
    End Sub

    Private Sub rtbProjBesch_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtbProjBesch.Leave
        XDocDB.<Datenbank>.<Eintrag>.Where(Function(x) x.<ID>.Value = "Proj").<Projekt>.Value = rtbProjBesch.Text
        XDocDB.Save(Pfad)
    End Sub

    '--- Willkommen ---
    Private Sub cmdProjNFD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjNFD.Click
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
        Proj.SFA()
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

    Private Sub Name_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNFDName.Leave, tbNFDNameAnz.Leave, tbpNFDName.Leave, tbpNFDNameAnz.Leave, tbFAName.Leave, tbFANameAnz.Leave, tbIVName.Leave, tbIVNameAnz.Leave, tbWBName.Leave, tbWBNameAnz.Leave, tbTRName.Leave, tbTRNameAnz.Leave, tbFTName.Leave, tbFTNameAnz.Leave, tbTWName.Leave, tbTWNameAnz.Leave, tbPWName.Leave, tbPWNameAnz.Leave, tbSFAName.Leave, tbSFANameAnz.Leave
        If sender.Text <> "" And Not sender.Text.StartsWith(Kürzel(sender)) Then sender.Text = Kürzel(sender) & sender.Text
    End Sub

    Private Sub NameAnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNFDNameAnz.Click, tbpNFDNameAnz.Click, tbFANameAnz.Click, tbIVNameAnz.Click, tbWBNameAnz.Click, tbTRNameAnz.Click, tbFTNameAnz.Click, tbTWNameAnz.Click, tbPWNameAnz.Click, tbSFANameAnz.Click
        If sender.Text.StartsWith(Kürzel(sender)) Then sender.Text = Mid(sender.Text, Len(Kürzel(sender)) + 1)
    End Sub
End Class
