' Deletes the entry selected in the tree, both from the XML database and from the tree. It reloads
' the document from Hauptfenster.Pfad, removes each Eintrag whose Titel matches the selected
' node's text, and saves. Then it drops the matching tree nodes, selects the first root node and
' hides the display panel that was open.
Imports System.Math
Imports System.Collections.Generic
Imports vb = Microsoft.VisualBasic
Imports System.Linq
Imports System.Xml.Linq


Public Class Kontextmenü
    Public Shared Function löschen()
        ' Reloading replaces the in-memory XDocDB with the saved file before anything is deleted.
        Hauptfenster.XDocDB = XDocument.Load(Hauptfenster.Pfad)

        ' The title is read now because the selection is moved to the first root node further
        ' down.
        Dim Titel As String = Hauptfenster.tvControll.SelectedNode.Text

        '''''''''''''''''''''''''''''''''XML
        Dim elements = (From XElements In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                    Where XElements.Descendants("Titel").Value = Titel Select XElements)
        ' Every entry with this title is removed, not only the first one.
        elements.Remove()

        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        '''''''''''''''''''''''''''''''''TreeView
        Dim i As Integer
        ' Any exception ends the tree search without a message, but the XML has already been
        ' saved.
        Try
            ' Only root nodes 0 to 2 are searched, each to two levels: the nodes under them and
            ' those nodes' children.
            For i = 0 To 2
                For Each Knoten As TreeNode In Hauptfenster.tvControll.Nodes(i).Nodes

                    If Knoten.Text = Titel Then
                        Knoten.Remove()
                    End If

                    For Each Unterknoten As TreeNode In Knoten.Nodes

                        If Unterknoten.Text = Titel Then
                            Unterknoten.Remove()
                        End If

                    Next
                Next
            Next
        Catch ex As Exception

        End Try

        Hauptfenster.tvControll.SelectedNode = Hauptfenster.tvControll.Nodes(0)

        ' Only the first visible panel in this order is hidden.
        If Hauptfenster.pnl9FDAnz.Visible = True Then
            Hauptfenster.pnl9FDAnz.Visible = False

        ElseIf Hauptfenster.pnlFAAnz.Visible = True Then
            Hauptfenster.pnlFAAnz.Visible = False

        ElseIf Hauptfenster.pnlIVAnz.Visible = True Then
            Hauptfenster.pnlIVAnz.Visible = False

        ElseIf Hauptfenster.pnlWBAnz.Visible = True Then
            Hauptfenster.pnlWBAnz.Visible = False

        ElseIf Hauptfenster.pnlTRAnz.Visible = True Then
            Hauptfenster.pnlTRAnz.Visible = False

        ElseIf Hauptfenster.pnlFTAnz.Visible = True Then
            Hauptfenster.pnlFTAnz.Visible = False

        ElseIf Hauptfenster.pnlEDBAnz.Visible = True Then
            Hauptfenster.pnlEDBAnz.Visible = False

        ElseIf Hauptfenster.pnlpNFDAnz.Visible = True Then
            Hauptfenster.pnlpNFDAnz.Visible = False

        ElseIf Hauptfenster.pnlTWAnz.Visible = True Then
            Hauptfenster.pnlTWAnz.Visible = False

        ElseIf Hauptfenster.pnlPWAnz.Visible = True Then
            Hauptfenster.pnlPWAnz.Visible = False


        ElseIf Hauptfenster.pnlSFAAnz.Visible = True Then
            Hauptfenster.pnlSFAAnz.Visible = False

        ElseIf Hauptfenster.pnlAufgabeAnz.Visible = True Then
            Hauptfenster.pnlAufgabeAnz.Visible = False

        ElseIf Hauptfenster.pnlIdeeAnz.Visible = True Then
            Hauptfenster.pnlIdeeAnz.Visible = False

        ElseIf Hauptfenster.pnlSFAIdeeAnz.Visible = True Then
            Hauptfenster.pnlSFAIdeeAnz.Visible = False

        End If
    End Function

End Class
