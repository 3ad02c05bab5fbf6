' Shared helpers that keep the main window's tree view and project text in step with the XML
' database in Hauptfenster.XDocDB. laden reads each Eintrag element and builds nodes from its
' Titel, ID and Woher values, first as a hierarchy under the first root and then as flat lists
' under the second and third roots. knoten later renames those nodes when a title changes. Because
' titles serve as keys, TitelVergeben keeps lookups by title unambiguous. The remaining helpers
' map a path to its file name, a number string to a fixed label, and a radio-button choice to a
' code.
Option Explicit On

Public Class Funktionen
    Public Shared Function GetFileName(ByVal iPath As String) As String
        Dim SlPos As Long
        ' The system's separator counts as "\" too. A path without a separator is returned
        ' unchanged. For example, "C:\Daten\Projekt.xml" or "/daten/Projekt.xml" gives "Projekt.xml",
        ' and a path ending in a separator gives an empty string.
        iPath = Replace(iPath, System.IO.Path.DirectorySeparatorChar, "\")
        If InStr(iPath, "\") = 0 Then GetFileName = iPath : Exit Function
        ' Scanning backward from the end means the last separator wins, so only the final path
        ' segment is returned.
        For SlPos = Len(iPath) To 1 Step -1
            If Mid$(iPath, SlPos, 1) = "\" Then
                GetFileName = Mid$(iPath, SlPos + 1)
                Exit Function
            End If
        Next
    End Function

    ''' <summary>
    ''' True, after a message, when an entry already has this title. The title is the key of an
    ''' entry and the text of its node, so the Save functions write no second entry under it.
    ''' </summary>
    Public Shared Function TitelVergeben(ByVal Titel As String) As Boolean
        ' The ... axis finds Titel elements at any depth in the whole document, not only inside
        ' Eintrag. The comparison is exact and case-sensitive.
        TitelVergeben = Hauptfenster.XDocDB...<Titel>.Any(Function(t) t.Value = Titel)
        If TitelVergeben Then MsgBox("Der Name """ & Titel & """ ist bereits vergeben. Bitte einen anderen Namen wählen!", , "Fehler")
    End Function

    ''' <summary>
    ''' Fills the tree and the project description box from the database. The tree view must already
    ''' have at least three root nodes, or Nodes(1) and Nodes(2) throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Shared Function laden()

        Dim AListe = From t In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                    Select t.Descendants("Titel").Value

        For Each Titel In AListe

            ' Each entry is looked up again by its title. Value on a sequence returns the first
            ' match, so if a title were duplicated, the first entry's ID and Woher would be used
            ' for both.
            Dim LADB = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                  Where T.Descendants("Titel").Value = Titel

            ' A Proj entry only sets the description text and adds no node in this loop.
            If LADB.Descendants("ID").Value = "Proj" Then
                Hauptfenster.rtbProjBesch.Text = LADB.Descendants("Projekt").Value


            ElseIf LADB.Descendants("ID").Value = "Idee" Then
                Dim Zuweisung As String = LADB.Descendants("Woher").Value
                ' The comparison ignores case, so "Frei definiert" and "Frei Definiert" both take
                ' the Else path and put the title directly under the first root.
                If StrComp(Zuweisung, "Frei definiert", CompareMethod.Text) <> 0 Then
                    ' The title is added under each direct child of the first root whose text
                    ' equals Woher exactly. If none matches, the entry gets no node under the
                    ' first root. Entries are handled in document order, so a parent node must
                    ' already exist when its child entry is reached.
                    For Each TreeNode As TreeNode In Hauptfenster.tvControll.Nodes(0).Nodes
                        If TreeNode.Text = Zuweisung Then
                            Dim Zahl As Integer = TreeNode.Index
                            Hauptfenster.tvControll.Nodes(0).Nodes(Zahl).Nodes.Add(Titel)
                        End If
                    Next
                Else : Hauptfenster.tvControll.Nodes(0).Nodes.Add(Titel)
                End If


            ElseIf LADB.Descendants("ID").Value = "Aufg" Then
                Dim Zuweisung As String = LADB.Descendants("Woher").Value
                If StrComp(Zuweisung, "Frei Definiert", CompareMethod.Text) <> 0 Then
                    For Each TreeNode As TreeNode In Hauptfenster.tvControll.Nodes(0).Nodes
                        If TreeNode.Text = Zuweisung Then
                            Dim Zahl As Integer = TreeNode.Index
                            Hauptfenster.tvControll.Nodes(0).Nodes(Zahl).Nodes.Add(Titel)
                        End If

                    Next
                Else : Hauptfenster.tvControll.Nodes(0).Nodes.Add(Titel)

                End If
            Else : Hauptfenster.tvControll.Nodes(0).Nodes.Add(Titel)

            End If
        Next
        ' Tasks and ideas are listed again, flat and in document order, under the second and third
        ' roots. Each of them can therefore appear twice in the tree.
        Dim ListeAufg = From t In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                   Where t.Descendants("ID").Value = "Aufg" _
                   Select t.Descendants("Titel").Value

        For Each Aufg In ListeAufg
            Hauptfenster.tvControll.Nodes(1).Nodes.Add(Aufg)
        Next

        Dim ListeIdee = From t In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                   Where t.Descendants("ID").Value = "Idee" _
                   Select t.Descendants("Titel").Value

        For Each Idee In ListeIdee
            Hauptfenster.tvControll.Nodes(2).Nodes.Add(Idee)
        Next
    End Function

    ''' <summary>
    ''' Renames every node whose text equals titel exactly, at the first and second levels below
    ''' each of the three roots. Root nodes and deeper levels are not visited. A title shown both in
    ''' the hierarchy and in a flat list changes in both places.
    ''' </summary>
    Public Shared Function knoten(ByVal titel As String, ByVal titelneu As String)
        For i = 0 To 2
            For Each Node0 As TreeNode In Hauptfenster.tvControll.Nodes(i).Nodes
                If Node0.Text = titel Then
                    Node0.Text = titelneu
                End If
                For Each Node1 As TreeNode In Node0.Nodes
                    If Node1.Text = titel Then
                        Node1.Text = titelneu
                    End If
                Next
            Next
        Next

    End Function

    ''' <summary>
    ''' Maps the strings "1" to "40" to fixed labels by exact match. For example, "12" gives
    ''' "Äquipotentialprinzip". Any other input, such as "01", " 1" or "41", keeps the initial
    ''' single-space result.
    ''' </summary>
    Public Shared Function auslesen(ByVal Zahl As String)
        auslesen = " "
        If Zahl = "1" Then auslesen = "Zerlegen, Zerteilen" : Exit Function
        If Zahl = "2" Then auslesen = "Abtrennen" : Exit Function
        If Zahl = "3" Then auslesen = "Lokale Eigenschaften" : Exit Function
        If Zahl = "4" Then auslesen = "Asymmetrie" : Exit Function
        If Zahl = "5" Then auslesen = "Vereinen" : Exit Function
        If Zahl = "6" Then auslesen = "Mehrzwecknutzung" : Exit Function
        If Zahl = "7" Then auslesen = "Verschachtelung" : Exit Function
        If Zahl = "8" Then auslesen = "Gegengewicht" : Exit Function
        If Zahl = "9" Then auslesen = "Vorgezogene Gegenaktion" : Exit Function
        If Zahl = "10" Then auslesen = "Vorgezogene Aktion" : Exit Function
        If Zahl = "11" Then auslesen = "Vorbeugemaßnahme" : Exit Function
        If Zahl = "12" Then auslesen = "Äquipotentialprinzip" : Exit Function
        If Zahl = "13" Then auslesen = "Funktionsumkehr" : Exit Function
        If Zahl = "14" Then auslesen = "Krümmung" : Exit Function
        If Zahl = "15" Then auslesen = "Anpassung" : Exit Function
        If Zahl = "16" Then auslesen = "Partielle/überschüssige Wirkung" : Exit Function
        If Zahl = "17" Then auslesen = "Höhere Dimension" : Exit Function
        If Zahl = "18" Then auslesen = "Schwingungen"
        If Zahl = "19" Then auslesen = "Periodische Wirkung" : Exit Function
        If Zahl = "20" Then auslesen = "Kontinuität nützlicher Aktionen" : Exit Function
        If Zahl = "21" Then auslesen = "Durcheilen und Überspringen" : Exit Function
        If Zahl = "22" Then auslesen = "Zulassen des Unzulässigen" : Exit Function
        If Zahl = "23" Then auslesen = "Rückkopplung/Rückmeldung" : Exit Function
        If Zahl = "24" Then auslesen = "Mediator, Vermittler" : Exit Function
        If Zahl = "25" Then auslesen = "Selbstversorgung/-bedingung" : Exit Function
        If Zahl = "26" Then auslesen = "Arbeiten mit Modellen/Kopien" : Exit Function
        If Zahl = "27" Then auslesen = "Billige Kurzlebigkeit statt teuerer Langlebigkeit" : Exit Function
        If Zahl = "28" Then auslesen = "Ersatz mechanischer Wirkprinzipien" : Exit Function
        If Zahl = "29" Then auslesen = "Pneumatik und Hydraulik" : Exit Function
        If Zahl = "30" Then auslesen = "Flexible Hüllen und Folien" : Exit Function
        If Zahl = "31" Then auslesen = "Poröse Materialien" : Exit Function
        If Zahl = "32" Then auslesen = "Veränderung von Farbe und Durchsichtigkeit" : Exit Function
        If Zahl = "33" Then auslesen = "Gleichartigkeit bzw. Homogenität" : Exit Function
        If Zahl = "34" Then auslesen = "Beseitigung und Regeneration" : Exit Function
        If Zahl = "35" Then auslesen = "Veränderung des Aggregatszustandes" : Exit Function
        If Zahl = "36" Then auslesen = "Anwenden von Phasenübergängen" : Exit Function
        If Zahl = "37" Then auslesen = "Wärmeausdehnung" : Exit Function
        If Zahl = "38" Then auslesen = "Starkes Oxidationsmittel" : Exit Function
        If Zahl = "39" Then auslesen = "Träges Medium/Inerte Atmosphäre" : Exit Function
        If Zahl = "40" Then auslesen = "Verbundmaterial"
    End Function

    ''' <summary>
    ''' Returns "TW1" only when rbTW1 is checked and "TW2" in every other case.
    ''' </summary>
    Public Shared Function TW()
        If Hauptfenster.rbTW1.Checked = True Then
            TW = "TW1"
        Else
            TW = "TW2"
        End If
    End Function
End Class
