''' <summary>
''' Writes the problem and solution pictures for one stored entry to the report image folder. pic
''' chooses a pair of resource images from the standard string, puts them into the default form
''' instance's picture boxes, and saves each box's image as a file.
''' </summary>
Public Class SFAReport

    Public Shared Function pic(ByVal titel As String, ByVal standard As String, ByVal pfad As String, ByVal projektname As String, ByVal SFA As Integer)

        ' This uses the same standard-to-image mapping as SFA.Save. An unmatched string keeps the
        ' boxes' earlier images, and those are then saved.
        If standard = "Standard 1.2.1" Then
            SFAReport.pbSFAProb.Image = My.Resources.A1
            SFAReport.pbSFALsg.Image = My.Resources.Lsg1
        ElseIf standard = "Standard 1.2.2" Then
            SFAReport.pbSFAProb.Image = My.Resources.A1
            SFAReport.pbSFALsg.Image = My.Resources.Lsg2
        ElseIf standard = "Standard 2.1.2" Then
            SFAReport.pbSFAProb.Image = My.Resources.A2
            SFAReport.pbSFALsg.Image = My.Resources.Lsg3
        ElseIf standard = "Standard 4.1.1" Then
            SFAReport.pbSFAProb.Image = My.Resources.A3
            SFAReport.pbSFALsg.Image = My.Resources.Lsg4
        ElseIf standard = "Standard 4.1.2" Then
            SFAReport.pbSFAProb.Image = My.Resources.A3
            SFAReport.pbSFALsg.Image = My.Resources.Lsg5
        End If

        ' Paths are pfad\images_<projektname>\SFA<n>.jpg and LsgSFA<n>.jpg; for example, SFA 3
        ' gives SFA3.jpg and LsgSFA3.jpg. The folder must already exist.
        SFAReport.pbSFAProb.Image.Save(System.IO.Path.Combine(pfad, "images_" + projektname, "SFA" & SFA & ".jpg"))
        SFAReport.pbSFALsg.Image.Save(System.IO.Path.Combine(pfad, "images_" + projektname, "LsgSFA" & SFA & ".jpg"))

    End Function

End Class
