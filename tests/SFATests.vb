''' <summary>
''' Checks how the SFA standards are paged with four arrow buttons, in the editor and on the display
''' panel, and that the standard shown at saving time is the one stored. Zeigt reads the visible
''' state of one panel and compares it as text, so each test step is a click followed by one Zeigt
''' call.
''' </summary>
Public Class SFATests

    ''' <summary>Standard, Überschrift, Textanfang und Pfeile (4Links, 4Rechts, Links, Rechts als 0/1) einer Seite.</summary>
    Private Shared Sub Zeigt(ByVal std As String, ByVal kopf As String, ByVal pfeile As String, ByVal anz As String)
        ' The editor and display panel differ only by the suffix anz, empty or Anz; Find searches
        ' nested controls and the first match is used.
        Dim feld = Function(name As String) H().Controls.Find(name & anz, True)(0)
        Assert.Equal(std, feld("lbSFALsgwae").Text)
        Assert.Equal(kopf, feld("lbSFAGewName").Text)
        Assert.StartsWith(std & ":", feld("rtbSFABeschr").Text)
        ' The enabled flags become four characters in the order 4Links, 4Rechts, Links, Rechts;
        ' 0101 on the first standard means only the forward arrows work.
        Assert.Equal(pfeile, String.Concat({"cmdSFA4Links", "cmdSFA4Rechts", "cmdSFALinks", "cmdSFARechts"}.Select(Function(b) If(feld(b).Enabled, "1", "0"))))
    End Sub

    <Fact>
    Public Sub PfeileBlätternVon121Bis412UndZurück()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjSFA.PerformClick()
                 Zeigt("Standard 1.2.1", "Standard 1.2.1 und Standard 1.2.2", "0101", "")
                 ' Links and Rechts move between the two standards of one heading; 4Links and
                 ' 4Rechts jump between headings, and a heading with one standard, such as 2.1.2,
                 ' disables both single arrows.
                 H().cmdSFARechts.PerformClick()
                 Zeigt("Standard 1.2.2", "Standard 1.2.1 und Standard 1.2.2", "0110", "")
                 H().cmdSFA4Rechts.PerformClick()
                 Zeigt("Standard 2.1.2", "Standard 2.1.2", "1100", "")
                 H().cmdSFA4Rechts.PerformClick()
                 Zeigt("Standard 4.1.1", "Standard 4.1.1 und Standard 4.1.2", "1001", "")
                 H().cmdSFARechts.PerformClick()
                 Zeigt("Standard 4.1.2", "Standard 4.1.1 und Standard 4.1.2", "1010", "")
                 H().cmdSFALinks.PerformClick()
                 Zeigt("Standard 4.1.1", "Standard 4.1.1 und Standard 4.1.2", "1001", "")
                 ' Going back from 2.1.2 lands on 1.2.1, the first standard of that heading, even
                 ' though the jump forward started from 1.2.2.
                 H().cmdSFA4Links.PerformClick()
                 Zeigt("Standard 2.1.2", "Standard 2.1.2", "1100", "")
                 H().cmdSFA4Links.PerformClick()
                 Zeigt("Standard 1.2.1", "Standard 1.2.1 und Standard 1.2.2", "0101", "")
             End Sub)
    End Sub

    <Fact>
    Public Sub AufStandard212GespeichertKommtSoWiederUndÄndertSich()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjSFA.PerformClick()
                 H().tbSFAName.Text = "Kühlung"
                 Ereignis(H().tbSFAName, "Leave")
                 H().tbSFAF.Text = "Wärme"
                 H().cmdSFA4Rechts.PerformClick()
                 ' After one jump the shown standard is 2.1.2, and that is what gets stored.
                 H().cmdSFASave.PerformClick()
                 Assert.Equal("Standard 2.1.2", Eintrag("SFA: Kühlung").Element("Standard").Value)
                 Assert.True(H().pnlSFAAnz.Visible)
                 ' Paging on the display panel only changes what is shown; the stored value is
                 ' checked again after reopening.
                 H().cmdSFA4LinksAnz.PerformClick()
                 Zeigt("Standard 1.2.1", "Standard 1.2.1 und Standard 1.2.2", "0101", "Anz")
                 H().cmdSFABack.PerformClick()
                 Assert.True(H().pnlSFA.Visible And Not H().pnlSFAAnz.Visible)

                 ' Über den Baum neu angezeigt gilt wieder der gespeicherte Standard.
                 Dim knoten = H().tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "SFA: Kühlung")
                 ' Selecting the root first makes the next assignment a real change of selection,
                 ' so the entry is shown anew.
                 H().tvControll.SelectedNode = H().tvControll.Nodes(0)
                 H().tvControll.SelectedNode = knoten
                 Assert.True(H().pnlSFAAnz.Visible)
                 Zeigt("Standard 2.1.2", "Standard 2.1.2", "1100", "Anz")

                 H().cmdSFA4RechtsAnz.PerformClick()
                 H().cmdSFARechtsAnz.PerformClick()
                 Zeigt("Standard 4.1.2", "Standard 4.1.1 und Standard 4.1.2", "1010", "Anz")
                 ' cmdSFAAnz stores the standard now shown and keeps the F value from the first
                 ' save.
                 H().cmdSFAAnz.PerformClick()
                 Assert.Equal("Standard 4.1.2", Eintrag("SFA: Kühlung").Element("Standard").Value)
                 Assert.Equal("Wärme", Eintrag("SFA: Kühlung").Element("F").Value)
             End Sub)
    End Sub
End Class
