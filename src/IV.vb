Imports System.Math
Imports System.Collections.Generic
Imports vb = Microsoft.VisualBasic
Imports System.Linq
Imports System.Xml.Linq


Public Class IV

    ''' <summary>
    ''' Lists the functions of the FA titled vonFA in the Funktion column of Tabelle, as WB.combo
    ''' does: each Item whose carrier is one of the FA's Komp, carrier, action and object joined by
    ''' spaces.
    ''' </summary>
    Public Shared Function combo(ByVal vonFA As String, ByVal Tabelle As DataGridView)
        Tabelle.Rows.Clear()
        Dim FA = From MainDoc In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                 Where MainDoc...<Titel>.Value = vonFA
                 Select MainDoc
        Dim SollA As New List(Of String)
        For Each A In FA.Descendants("Komp")
            SollA.Add(A.Value)
        Next
        For Each B In FA.Descendants("Item")
            Dim str() As String = Split(B.Value, "!=!")
            If SollA.Contains(str(0)) = True Then
                Tabelle.Rows(Tabelle.Rows.Add()).Cells(0).Value = str(0) & " " & str(1) & " " & str(2)
            End If
        Next
    End Function

    Public Shared Function Save()
        If TitelVergeben(Hauptfenster.tbIVName.Text) Then Exit Function


        ' Single throws unless the file holds exactly one Datenbank element, so every entry is
        ' added to that one.
        Dim nodeDB = (From XElements In Hauptfenster.XDocDB.Descendants("Datenbank")).Single
        Dim nodeInhalt As New XElement("Eintrag")

        Dim TitelElement = New XElement("Titel", Hauptfenster.tbIVName.Text)
        nodeInhalt.Add(TitelElement)

        Dim idElement = New XElement("ID", "IV")
        nodeInhalt.Add(idElement)

        Dim VonFaElement = New XElement("VonFA", Hauptfenster.cbIVinh.Text)
        nodeInhalt.Add(VonFaElement)

        For Each durchgang As DataGridViewRow In Hauptfenster.dgvIVMain.Rows

            ' The four cells are joined by "!=!", so cells a, b, c, d give "a!=!b!=!c!=!d"; an
            ' empty cell leaves nothing between two separators.
            Dim rundeElement = New XElement("Row", durchgang.Cells(0).Value & "!=!" & durchgang.Cells(1).Value & "!=!" & durchgang.Cells(2).Value & "!=!" & durchgang.Cells(3).Value)
            nodeInhalt.Add(rundeElement)

        Next
        nodeDB.Add(nodeInhalt)

        'speichern
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        'TreeView auf die entsprechende Seite bringen
        Dim Eintrag As TreeNode = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbIVName.Text)
        Hauptfenster.tvControll.SelectedNode = Eintrag
        Hauptfenster.cmdIVBack.Visible = True
        ' Cleared only after both the XML title and the tree node have read it.
        Hauptfenster.tbIVName.Text = Nothing

    End Function

    Public Shared Function Change()
        'Der Node wird aus dem XML gelöscht und danach einfach neu eingetragen, mit dem neuen Namen.
        Dim elements = (From XElements In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                    Where XElements.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text Select XElements)
        ' The query is deferred and runs here, so this must come before the rename below, which
        ' changes the text it matches. Only the first entry with this title, the one shown, is removed.
        elements.Take(1).Remove()

        'Das TreeView Element mit dem neuen Namen versehen
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbIVNameAnz.Text


        Dim nodeDB = (From XElements In Hauptfenster.XDocDB.Descendants("Datenbank")).Single
        Dim nodeInhalt As New XElement("Eintrag")

        Dim TitelElement = New XElement("Titel", Hauptfenster.tbIVNameAnz.Text)
        nodeInhalt.Add(TitelElement)

        Dim idElement = New XElement("ID", "IV")
        nodeInhalt.Add(idElement)

        Dim VonFaElement = New XElement("VonFA", Hauptfenster.cbIVinhAnz.Text)
        nodeInhalt.Add(VonFaElement)

        For Each durchgang As DataGridViewRow In Hauptfenster.dgvIVMainAnz.Rows

            Dim rundeElement = New XElement("Row", durchgang.Cells(0).Value & "!=!" & durchgang.Cells(1).Value & "!=!" & durchgang.Cells(2).Value & "!=!" & durchgang.Cells(3).Value)
            nodeInhalt.Add(rundeElement)

        Next
        ' The rewritten entry is appended last, so it moves to the end of Datenbank.
        nodeDB.Add(nodeInhalt)

        'speichern
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

    End Function

End Class
