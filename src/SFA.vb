''' <summary>
''' Stores an entry in the shared XML database and shows it on the main window Hauptfenster. Save
''' reads the input controls and appends an Eintrag element under Datenbank in XDocDB. It then
''' writes the document to Pfad, adds a tree node, and swaps the input panel for a display panel
''' filled from the same inputs. Change goes the other way. It copies the display controls back into
''' the entry whose Titel equals the selected tree node's text, renames that node and saves again.
''' Both methods depend on Hauptfenster's XDocDB, Pfad and tvControll being set up beforehand.
''' </summary>
Public Class SFA

    ''' <summary>
    ''' Returns early, writing nothing, when TitelVergeben is true for the text in tbSFAName.
    ''' Otherwise the entry is built, saved and displayed, in that order.
    ''' </summary>
    Public Shared Function Save()
        If TitelVergeben(Hauptfenster.tbSFAName.Text) Then Exit Function
        Dim Gewaelt As String
        ' Single throws when the document has no Datenbank element or more than one, so the file
        ' must hold exactly one.
        Dim dbelement As XElement = Hauptfenster.XDocDB.Descendants("Datenbank").Single()
        Dim sfa As New XElement("Eintrag")
        Dim Title As New XElement("Titel", Hauptfenster.tbSFAName.Text)
        sfa.Add(Title)
        ' Every entry written here gets the fixed ID text "SFA", whatever the inputs are.
        Dim id As New XElement("ID", "SFA")
        sfa.Add(id)
        Dim descr As New XElement("ZuAufg", Hauptfenster.tbSFABezeichnung.Text)
        sfa.Add(descr)
        Dim F As New XElement("F", Hauptfenster.tbSFAF.Text)
        sfa.Add(F)
        Dim S1 As New XElement("S1", Hauptfenster.tbSFAS1.Text)
        sfa.Add(S1)
        Dim S2 As New XElement("S2", Hauptfenster.tbSFAS2.Text)
        sfa.Add(S2)
        ' The label text stored here is the same string compared against in the branch below and
        ' later in SFAReport.pic.
        Dim standard As New XElement("Standard", Hauptfenster.lbSFALsgwae.Text)
        sfa.Add(standard)
        dbelement.Add(sfa)
        ' The whole document is written to Pfad before any UI change, so the file already holds
        ' the entry even if a later step throws.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        Dim neuerKnoten As System.Windows.Forms.TreeNode
        ' The node is added under the first root node; Nodes(0) throws if the tree has no root.
        ' Its text equals the stored Titel, which is the key Change uses to find the entry again.
        neuerKnoten = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbSFAName.Text)

        Hauptfenster.tvControll.SelectedNode = neuerKnoten
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = True
        ' The display panel's position and size are fixed pixel values, applied each time the
        ' panel is shown.
        Hauptfenster.pnlSFAAnz.Location = New System.Drawing.Point(259, 31)
        Hauptfenster.pnlSFAAnz.Width = 810
        Hauptfenster.pnlSFAAnz.Height = 600

        Hauptfenster.cmdSFABack.Visible = True

        ' The display fields are copied before tbSFAName is cleared at the end; clearing it
        ' earlier would leave tbSFANameAnz empty.
        Hauptfenster.tbSFANameAnz.Text = Hauptfenster.tbSFAName.Text
        Hauptfenster.tbSFAFAnz.Text = Hauptfenster.tbSFAF.Text
        Hauptfenster.tbSFAS1Anz.Text = Hauptfenster.tbSFAS1.Text
        Hauptfenster.tbSFAS2Anz.Text = Hauptfenster.tbSFAS2.Text

        Gewaelt = Hauptfenster.lbSFALsgwae.Text
        Hauptfenster.lbSFALsgwaeAnz.Text = Gewaelt

        ' Each supported standard sets the heading, the description and the two images.
        ' 1.2.1/1.2.2 and 4.1.1/4.1.2 share heading and description and differ only in the
        ' solution image and the enabled arrow buttons. For example, "Standard 1.2.2" shows Lsg2
        ' with cmdSFALinksAnz on and cmdSFARechtsAnz off, the reverse of 1.2.1. Any other string
        ' leaves these controls unchanged.
        If (Gewaelt = "Standard 1.2.1") Then
            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 1.2.1 und Standard 1.2.2"
            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 1.2.1: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, das hinzufügen fremder Stoffe erlaubt ist und die Stoffe keinen direkten Kontakt benötigen, dann soll ein dritter, nach Möglichkeit leicht verfügbarer und billiger Stoff S3 zwischen die Stoffe S1 und S2 eingeführt werden." + vbCrLf + vbCrLf + "Standard 1.2.2: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, die Stoffe keinen direkten Kontakt benötigen aber das hinzufügen fremder Stoffe unerwünscht ist, dann soll ein dritter Stoff S‘1,2 zwischen die Stoffe S1 und S2 eingeführt werden, der eine Modifikation eines oder beider vorhandenen Stoffe darstellt."
            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A1
            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg1
            Hauptfenster.cmdSFA4LinksAnz.Enabled = False
            Hauptfenster.cmdSFA4RechtsAnz.Enabled = True
            Hauptfenster.cmdSFALinksAnz.Enabled = False
            Hauptfenster.cmdSFARechtsAnz.Enabled = True
        ElseIf Gewaelt = "Standard 1.2.2" Then
            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 1.2.1 und Standard 1.2.2"
            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 1.2.1: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, das hinzufügen fremder Stoffe erlaubt ist und die Stoffe keinen direkten Kontakt benötigen, dann soll ein dritter, nach Möglichkeit leicht verfügbarer und billiger Stoff S3 zwischen die Stoffe S1 und S2 eingeführt werden." + vbCrLf + vbCrLf + "Standard 1.2.2: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, die Stoffe keinen direkten Kontakt benötigen aber das hinzufügen fremder Stoffe unerwünscht ist, dann soll ein dritter Stoff S‘1,2 zwischen die Stoffe S1 und S2 eingeführt werden, der eine Modifikation eines oder beider vorhandenen Stoffe darstellt."
            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg2
            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A1
            Hauptfenster.cmdSFA4LinksAnz.Enabled = False
            Hauptfenster.cmdSFA4RechtsAnz.Enabled = True
            Hauptfenster.cmdSFALinksAnz.Enabled = True
            Hauptfenster.cmdSFARechtsAnz.Enabled = False
        ElseIf Gewaelt = "Standard 2.1.2" Then
            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 2.1.2"
            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 2.1.2: Wenn die Effektivität und Steuerbarkeit eines vollständigen Stoff-Feld-Modells erhöht werden soll und die vorhandenen Stoffe nicht ersetzt oder geändert werden dürfen, dann ist das Stoff-Feld-Modell zu verdoppeln. Ein zweites, leicht steuerbares Feld F2 wird eingeführt."
            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg3
            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A2
            Hauptfenster.cmdSFA4LinksAnz.Enabled = True
            Hauptfenster.cmdSFA4RechtsAnz.Enabled = True
            Hauptfenster.cmdSFALinksAnz.Enabled = False
            Hauptfenster.cmdSFARechtsAnz.Enabled = False
        ElseIf Gewaelt = "Standard 4.1.1" Then
            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 4.1.1 und Standard 4.1.2"
            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 4.1.1: Wenn eine Messung oder Erkennung in einem technischen System auszuführen ist, muss zunächst geprüft werden, ob das Problem nicht derart geändert werden kann, dass eine Messung oder Erkennung nicht mehr notwendig ist." + vbCrLf + vbCrLf + " Standard 4.1.2: Wenn ein Problem eine Messung oder Erkennung erfordert und es nicht möglich ist, das Problem derart zu ändern, dass keine Messung oder Erkennung notwendig ist, sollen die Eigenschaften einer Kopie des Objektes für die Messung oder Erkennung verarbeitet werden."
            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg4
            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A3
            Hauptfenster.cmdSFA4LinksAnz.Enabled = True
            Hauptfenster.cmdSFA4RechtsAnz.Enabled = False
            Hauptfenster.cmdSFALinksAnz.Enabled = False
            Hauptfenster.cmdSFARechtsAnz.Enabled = True
        ElseIf Gewaelt = "Standard 4.1.2" Then
            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 4.1.1 und Standard 4.1.2"
            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 4.1.1: Wenn eine Messung oder Erkennung in einem technischen System auszuführen ist, muss zunächst geprüft werden, ob das Problem nicht derart geändert werden kann, dass eine Messung oder Erkennung nicht mehr notwendig ist." + vbCrLf + vbCrLf + " Standard 4.1.2: Wenn ein Problem eine Messung oder Erkennung erfordert und es nicht möglich ist, das Problem derart zu ändern, dass keine Messung oder Erkennung notwendig ist, sollen die Eigenschaften einer Kopie des Objektes für die Messung oder Erkennung verarbeitet werden."
            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg5
            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A3
            Hauptfenster.cmdSFA4LinksAnz.Enabled = True
            Hauptfenster.cmdSFA4RechtsAnz.Enabled = False
            Hauptfenster.cmdSFALinksAnz.Enabled = True
            Hauptfenster.cmdSFARechtsAnz.Enabled = False
        End If

        ' Only the name box is emptied; the other input fields keep their values.
        Hauptfenster.tbSFAName.Text = Nothing

    End Function

    ''' <summary>
    ''' The LINQ query is deferred, so it runs again on every Elements(...).Value access below. Each
    ''' run compares Titel with the selected node's current text.
    ''' </summary>
    Public Shared Function Change()
        Dim dataXelement = From B As XElement In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                           Where B.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text Select B

        ' The Value property on a sequence reads and writes only its first element, so if several
        ' entries share the title only the first one changes.
        dataXelement.Elements("F").Value = Hauptfenster.tbSFAFAnz.Text
        dataXelement.Elements("S1").Value = Hauptfenster.tbSFAS1Anz.Text
        dataXelement.Elements("S2").Value = Hauptfenster.tbSFAS2Anz.Text
        dataXelement.Elements("Standard").Value = Hauptfenster.lbSFALsgwaeAnz.Text
        ' Titel has to be written last: once it changes, the re-run query no longer matches the
        ' old node text, and any later write would find no entry.
        dataXelement.Elements("Titel").Value = Hauptfenster.tbSFANameAnz.Text
        ' The node is renamed after the XML is changed, so node text and stored Titel match again
        ' for the next Change.
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbSFANameAnz.Text
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function
End Class
