''' <summary>
''' Handles PNFD entries in the shared XML database kept by Hauptfenster. It builds them like NFD
''' but adds a ZuAufg field taken from tbpNFDAufName. pNFDSpeichern appends a new Eintrag, saves the
''' file, and adds and selects a tree node. It then swaps the entry panel for the display panel and
''' copies the saved values into its controls. nNFDÄndSpeichern reads those display controls back
''' into the entry whose title matches the selected node.
''' </summary>
Public Class pNFD

    Public Shared Function pNFDSpeichern()
        ' Exits without writing anything when TitelVergeben returns True.
        If TitelVergeben(Hauptfenster.tbpNFDName.Text) Then Exit Function
        Dim xeliste = Hauptfenster.XDocDB.Descendants("Datenbank").Single()

        Dim xeUnter = New XElement("Eintrag")

        Dim xnTitel = New XElement("Titel", Hauptfenster.tbpNFDName.Text)
        xeUnter.Add(xnTitel)
        Dim xnID = New XElement("ID", "PNFD")
        xeUnter.Add(xnID)
        ' ZuAufg is written only here; nNFDÄndSpeichern leaves it and the ID unchanged.
        Dim xzAuf = New XElement("ZuAufg", Hauptfenster.tbpNFDAufName.Text)
        xeUnter.Add(xzAuf)


        Dim xnNFDSJ, xnNFDSV, xnNFDSN, xnNFDSysJ As XElement

        Dim xnSuperJ, xnSuperV, xnSuperN As XElement
        Dim xnNFDSysV, xnNFDSysN As XElement

        ' Each group writes the plain value first, then Sys, Sub and Super, for Jetzt, Vor and
        ' Nach in turn, as NFD.Save does.
        Dim xnNFDNachJ = New XElement("Jetzt", Hauptfenster.tbpNFDtimeSysJetzt.Text)
        xeUnter.Add(xnNFDNachJ)
        xnNFDSysJ = New XElement("SysJetzt", Hauptfenster.rtbp9FDSysJetzt.Text)
        xeUnter.Add(xnNFDSysJ)
        xnNFDSJ = New XElement("SubJetzt", Hauptfenster.rtbp9FDSubJetzt.Text)
        xeUnter.Add(xnNFDSJ)
        xnSuperJ = New XElement("SuperJetzt", Hauptfenster.rtbp9FDSuperJetzt.Text)
        xeUnter.Add(xnSuperJ)

        Dim xnNFDNachV = New XElement("Vor", Hauptfenster.tbpNFDtimeSysVor.Text)
        xeUnter.Add(xnNFDNachV)
        xnNFDSysV = New XElement("SysVor", Hauptfenster.rtbp9FDSysVor.Text)
        xeUnter.Add(xnNFDSysV)
        xnNFDSV = New XElement("SubVor", Hauptfenster.rtbp9FDSubVor.Text)
        xeUnter.Add(xnNFDSV)
        xnSuperV = New XElement("SuperVor", Hauptfenster.rtbp9FDSuperVor.Text)
        xeUnter.Add(xnSuperV)

        Dim xnNFDNachN = New XElement("Nach", Hauptfenster.tbpNFDtimeSysNach.Text)
        xeUnter.Add(xnNFDNachN)
        xnNFDSysN = New XElement("SysNach", Hauptfenster.rtbp9FDSysNach.Text)
        xeUnter.Add(xnNFDSysN)
        xnNFDSN = New XElement("SubNach", Hauptfenster.rtbp9FDSubNach.Text)
        xeUnter.Add(xnNFDSN)
        xnSuperN = New XElement("SuperNach", Hauptfenster.rtbp9FDSuperNach.Text)
        xeUnter.Add(xnSuperN)

        xeliste.Add(xeUnter)
        ' The file is saved before the tree and panels change, so a failed write leaves the form
        ' as it was.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
        'Tree
        Dim neuerKnoten As TreeNode
        neuerKnoten = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbpNFDName.Text)

        Hauptfenster.tvControll.SelectedNode = neuerKnoten
        ' The entry panel is hidden and the display panel is placed at 259,31 with a fixed size of
        ' 810 by 600.
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = True
        Hauptfenster.pnlpNFDAnz.Location = New Point(259, 31)
        Hauptfenster.pnlpNFDAnz.Width = 810
        Hauptfenster.pnlpNFDAnz.Height = 600
        ' Copying the just-saved values fills the controls that nNFDÄndSpeichern reads, so saving
        ' again without edits writes the same values back.
        Hauptfenster.tbpNFDAnzTimeSysJetzt.Text = Hauptfenster.tbpNFDtimeSysJetzt.Text
        Hauptfenster.tbpNFDAnztimeSysVor.Text = Hauptfenster.tbpNFDtimeSysVor.Text
        Hauptfenster.tbpNFDAnztimeSysNach.Text = Hauptfenster.tbpNFDtimeSysNach.Text

        Hauptfenster.rtbpNFDSuperVorAnz.Text = Hauptfenster.rtbp9FDSuperVor.Text
        Hauptfenster.rtbpNFDSysVorAnz.Text = Hauptfenster.rtbp9FDSysVor.Text
        Hauptfenster.rtbpNFDSubVorAnz.Text = Hauptfenster.rtbp9FDSubVor.Text
        Hauptfenster.rtbpNFDSuperJetztAnz.Text = Hauptfenster.rtbp9FDSuperJetzt.Text
        Hauptfenster.rtbpNFDSysJetztAnz.Text = Hauptfenster.rtbp9FDSysJetzt.Text
        Hauptfenster.rtbpNFDSubJetztAnz.Text = Hauptfenster.rtbp9FDSubJetzt.Text
        Hauptfenster.rtbpNFDSuperNachAnz.Text = Hauptfenster.rtbp9FDSuperNach.Text
        Hauptfenster.rtbpNFDSysNachAnz.Text = Hauptfenster.rtbp9FDSysNach.Text
        Hauptfenster.rtbpNFDSubNachAnz.Text = Hauptfenster.rtbp9FDSubNach.Text
        ' This copy must happen before tbpNFDName is cleared below, because the display name is
        ' what nNFDÄndSpeichern writes as the new Titel.
        Hauptfenster.tbpNFDNameAnz.Text = Hauptfenster.tbpNFDName.Text

        Hauptfenster.cmdPNFDBack.Visible = True
        Hauptfenster.tbpNFDName.Text = Nothing
    End Function

    Public Shared Function nNFDÄndSpeichern()
        ' The query is deferred, so each q.Elements line reruns the match against the selected
        ' node's text. Value writes only the first matching entry.
        Dim q = From w In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
   Where w.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text _
   Select w


        q.Elements("Jetzt").Value = Hauptfenster.tbpNFDAnzTimeSysJetzt.Text
        q.Elements("Vor").Value = Hauptfenster.tbpNFDAnztimeSysVor.Text
        q.Elements("Nach").Value = Hauptfenster.tbpNFDAnztimeSysNach.Text
        q.Elements("SuperVor").Value = Hauptfenster.rtbpNFDSuperVorAnz.Text
        q.Elements("SysVor").Value = Hauptfenster.rtbpNFDSysVorAnz.Text
        q.Elements("SubVor").Value = Hauptfenster.rtbpNFDSubVorAnz.Text
        q.Elements("SuperJetzt").Value = Hauptfenster.rtbpNFDSuperJetztAnz.Text
        q.Elements("SysJetzt").Value = Hauptfenster.rtbpNFDSysJetztAnz.Text
        q.Elements("SubJetzt").Value = Hauptfenster.rtbpNFDSubJetztAnz.Text
        q.Elements("SuperNach").Value = Hauptfenster.rtbpNFDSuperNachAnz.Text
        q.Elements("SysNach").Value = Hauptfenster.rtbpNFDSysNachAnz.Text
        q.Elements("SubNach").Value = Hauptfenster.rtbpNFDSubNachAnz.Text
        ' Titel goes last so the earlier reruns of the match still find the entry by its old
        ' title. The node is renamed right after so both stay equal.
        q.Elements("Titel").Value = Hauptfenster.tbpNFDNameAnz.Text
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbpNFDNameAnz.Text
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function
End Class
