''' <summary>
''' Keeps NFD entries in the XML database held by Hauptfenster in step with the tree view. Save
''' appends a new Eintrag under the Datenbank element, writes the file to Hauptfenster.Pfad and adds
''' a node named by the title under the first tree root. Change finds that entry again by the
''' selected node's text, so the node text and Titel must stay equal.
''' </summary>
Public Class NFD

    Public Shared Function Save()
        ' Nothing is built or written when TitelVergeben returns True for the name.
        If TitelVergeben(Hauptfenster.tbNFDName.Text) Then Exit Function
        ' Single throws if the document has no Datenbank element or more than one, before anything
        ' is changed.
        Dim xeliste = Hauptfenster.XDocDB.Descendants("Datenbank").Single()

        Dim xeUnter = New XElement("Eintrag")

        Dim xnTitel = New XElement("Titel", Hauptfenster.tbNFDName.Text)
        xeUnter.Add(xnTitel)
        ' The fixed ID marks the entry kind; pNFD writes PNFD here instead.
        Dim xnID = New XElement("ID", "NFD")
        xeUnter.Add(xnID)

        Dim xnNFDSJ, xnNFDSV, xnNFDSN, xnNFDSysJ As XElement

        Dim xnSuperJ, xnSuperV, xnSuperN As XElement
        Dim xnNFDSysV, xnNFDSysN As XElement

        Dim xnNFDNachJ = New XElement("Jetzt", Hauptfenster.tbNFDJetzt.Text)
        xeUnter.Add(xnNFDNachJ)
        xnNFDSysJ = New XElement("SysJetzt", Hauptfenster.rtbNFDSysJetzt.Text)
        xeUnter.Add(xnNFDSysJ)
        xnNFDSJ = New XElement("SubJetzt", Hauptfenster.rtbNFDSubJetzt.Text)
        xeUnter.Add(xnNFDSJ)
        xnSuperJ = New XElement("SuperJetzt", Hauptfenster.rtbNFDSuperJetzt.Text)
        xeUnter.Add(xnSuperJ)

        Dim xnNFDNachV = New XElement("Vor", Hauptfenster.tbNFDVor.Text)
        xeUnter.Add(xnNFDNachV)
        xnNFDSysV = New XElement("SysVor", Hauptfenster.rtbNFDSysVor.Text)
        xeUnter.Add(xnNFDSysV)
        xnNFDSV = New XElement("SubVor", Hauptfenster.rtbNFDSubVor.Text)
        xeUnter.Add(xnNFDSV)
        xnSuperV = New XElement("SuperVor", Hauptfenster.rtbNFDSuperVor.Text)
        xeUnter.Add(xnSuperV)

        Dim xnNFDNachN = New XElement("Nach", Hauptfenster.tbNFDNach.Text)
        xeUnter.Add(xnNFDNachN)
        xnNFDSysN = New XElement("SysNach", Hauptfenster.rtbNFDSysNach.Text)
        xeUnter.Add(xnNFDSysN)
        xnNFDSN = New XElement("SubNach", Hauptfenster.rtbNFDSubNach.Text)
        xeUnter.Add(xnNFDSN)
        xnSuperN = New XElement("SuperNach", Hauptfenster.rtbNFDSuperNach.Text)
        xeUnter.Add(xnSuperN)

        xeliste.Add(xeUnter)
        ' The file is written before the tree is touched, so if saving throws, no node appears for
        ' the entry.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        'Tree
        Dim neuerKnoten As TreeNode
        ' The node text equals Titel, which is what Change matches on later.
        neuerKnoten = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbNFDName.Text)

        Hauptfenster.tvControll.SelectedNode = neuerKnoten
        Hauptfenster.cmdNFDBack.Visible = True
        Hauptfenster.tbNFDName.Text = Nothing
    End Function
    Public Shared Function Change()
        ' The query is deferred, so each q.Elements line below reruns the title match against the
        ' selected node. The VB Value property then writes only the first matching element, so
        ' with duplicate titles only the first entry changes.
        Dim q = From w In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                  Where w.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text _
                  Select w

        q.Elements("Jetzt").Value = Hauptfenster.tbNFDJetztAnz.Text
        q.Elements("Vor").Value = Hauptfenster.tbNFDVorAnz.Text
        q.Elements("Nach").Value = Hauptfenster.tbNFDNachAnz.Text
        q.Elements("SuperVor").Value = Hauptfenster.rtbNFDSuperVorAnz.Text
        q.Elements("SysVor").Value = Hauptfenster.rtbNFDSysVorAnz.Text
        q.Elements("SubVor").Value = Hauptfenster.rtbNFDSubVorAnz.Text
        q.Elements("SuperJetzt").Value = Hauptfenster.rtbNFDSuperJetztAnz.Text
        q.Elements("SysJetzt").Value = Hauptfenster.rtbNFDSysJetztAnz.Text
        q.Elements("SubJetzt").Value = Hauptfenster.rtbNFDSubJetztAnz.Text
        q.Elements("SuperNach").Value = Hauptfenster.rtbNFDSuperNachAnz.Text
        q.Elements("SysNach").Value = Hauptfenster.rtbNFDSysNachAnz.Text
        q.Elements("SubNach").Value = Hauptfenster.rtbNFDSubNachAnz.Text
        ' Titel is written last because every earlier line reruns the match on the old title;
        ' renaming it first would make the later lookups miss the entry.
        q.Elements("Titel").Value = Hauptfenster.tbNFDNameAnz.Text

        ' The node is renamed after the element so both still agree for the next lookup.
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbNFDNameAnz.Text

        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

    End Function
End Class
