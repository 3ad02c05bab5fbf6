''' <summary>
''' Lets the user attach a freely written idea to an existing task: loading reads the XML file at
''' Hauptfenster.Pfad and lists task titles, selecting one shows its description, and saving appends
''' an idea entry, rewrites the file and updates the main window.
''' </summary>
Public Class IdeeFreiDef
  Dim XDocAuf As XDocument  ' Lesen der Datei
  
  Private Sub Fenster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    XDocAuf = XDocument.Load(Hauptfenster.Pfad)
    Einlesen()
  End Sub

  Private Sub cmdSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpeichern.Click
    ' Single throws unless the file holds exactly one Datenbank element.
    Dim eDataBase As XElement = XDocAuf.Descendants("Datenbank").Single
    Dim el As New XElement("Eintrag")
    Dim buffer As String
    ' The title is the current time plus the description's first ten characters, e.g. "Neue Idee
    ' zum Garten" gives "<now> Neue Idee "; shorter text is taken whole.
    buffer = Date.Now.ToString & " " & Mid(rtbBeschrIdee.Text, 1, 10)
    el.Add(New XElement("Titel", buffer))
    el.Add(New XElement("ID", "Idee"))
    el.Add(New XElement("Beschreibung", rtbBeschrIdee.Text))
    el.Add(New XElement("Woher", "Frei definiert"))
    el.Add(New XElement("zu", liTitel.SelectedItem))
    eDataBase.Add(el)
    XDocAuf.Save(Hauptfenster.Pfad)
    ' The main window gets the saved document, and the new title is added under its tree nodes 0
    ' and 2.
    Hauptfenster.XDocDB = XDocAuf
    Hauptfenster.tvControll.Nodes(0).Nodes.Add(buffer)
    Hauptfenster.tvControll.Nodes(2).Nodes.Add(buffer)
    Me.Close()
  End Sub

  Private Sub liTitel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liTitel.SelectedIndexChanged
    Dim eD = From S In XDocAuf.Descendants("Datenbank").Descendants("Eintrag") _
     Where S.Descendants("Titel").Value = liTitel.SelectedItem _
     Select S
    ' If several entries share a title, only the first one's description is shown.
    rtbBeschr.Text = eD.Descendants("Beschreibung").Value
  End Sub

  Public Function Einlesen()
    Dim BufferXML As IEnumerable(Of String)
    BufferXML = From S In XDocAuf.Descendants("Datenbank").Descendants("Eintrag") _
     Where S.Descendants("ID").Value = "Aufg" _
     Select S.Descendants("Titel").Value
    liTitel.DataSource = BufferXML.ToList

  End Function
End Class
