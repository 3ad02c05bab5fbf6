' Switches the main form between its work panels and puts each panel back into a blank starting
' state. Each Shared method resets its own panel's inputs to empty values or German prompt text.
' It then sets the mode flags held on the Hauptfenster default form instance, hides every other
' panel, shows its own panel at the shared position (259, 31), and clears the tree view selection.
' Because all panels sit in the same spot, visibility alone decides which one the user sees, so a
' newly added panel must be hidden in every method or it can stay visible alongside another. IV,
' WB and TR also refill a combo box from XDocDB, which must be loaded before they run.
Imports System.Xml.Linq
''' <summary>
''' Proj keeps no fields of its own; every value it reads or writes belongs to Hauptfenster. Each
''' method is a Function with no As clause and no Return, so it returns Nothing as Object. Calling a
''' method wipes its own panel's current input without any check.
''' </summary>
Public Class Proj

    ''' <summary>
    ''' Resets the NFD panel, a three-by-three grid of rich text boxes: present, past and future
    ''' (Jetzt, Vor, Nach) crossed with system, supersystem and subsystem. Each box gets hint text
    ''' and is disabled. It also clears NFDSub and NFDSuper and leaves every mode flag False.
    ''' </summary>
    Shared Function NFD()
        'Reset 9FD-Controls
        Hauptfenster.tbNFDName.Text = Nothing
        ' Present System
        Hauptfenster.tbNFDJetzt.Text = "Zeitpunkt eingeben"
        ' The hints are written into Text itself, so code that reads these boxes before the user
        ' edits them gets the hint lines joined by vbCrLf, not an empty string.
        Hauptfenster.rtbNFDSysJetzt.Text = "Hinweise:" & vbCrLf &
            "Eindeutiger Name des technischen Systems, das Gegenstand der Untersuchung ist." & vbCrLf &
            "Was wollen Sie untersuchen?"
        Hauptfenster.rtbNFDSysJetzt.Enabled = False
        ' Adjacent Supersystem
        Hauptfenster.rtbNFDSuperJetzt.Text = "Hinweise:" & vbCrLf &
            "Was umgibt das System?" & vbCrLf &
            "Mit welchen Systemen steht mein System in Kontakt?" & vbCrLf &
            "Welcher Teil der Umwelt beeinflusst mein System?"
        Hauptfenster.rtbNFDSuperJetzt.Enabled = False
        ' Subsystem
        Hauptfenster.rtbNFDSubJetzt.Text = "Hinweise:" & vbCrLf &
            "Aus welchen Baugruppen und Bauteilen besteht das System?" & vbCrLf &
            "Welche Materialien, Formen, Ausprägungen, Parameter werden verwendet?"
        Hauptfenster.rtbNFDSubJetzt.Enabled = False
        ' Past System
        Hauptfenster.tbNFDVor.Text = "Zeitpunkt eingeben"
        ' The past and future time boxes are disabled, while tbNFDJetzt is not touched. After a
        ' reset the present time box is therefore the only time box not locked here.
        Hauptfenster.tbNFDVor.Enabled = False
        ' The past hints ask the user to fix one increment x and to reuse it for the supersystem
        ' and subsystem boxes, so all three past boxes describe the same moment.
        Hauptfenster.rtbNFDSysVor.Text = "Hinweise:" & vbCrLf &
            "Wie sah das System vor x Jahren aus? Legen Sie sich auf das Inkrement x fest!" & vbCrLf &
            "Was waren der Vorläufer des Systems?"
        Hauptfenster.rtbNFDSysVor.Enabled = False
        ' Past Supersystem
        Hauptfenster.rtbNFDSuperVor.Text = "Hinweise:" & vbCrLf &
            "Wie sah das Supersystem vor x Jahren aus? Verwenden Sie das gleiche Inkrement wie beim System-Vergangenheit!" & vbCrLf &
            "Was war der Vorläufer des Supersystems?"
        Hauptfenster.rtbNFDSuperVor.Enabled = False
        ' Past Subsystem
        Hauptfenster.rtbNFDSubVor.Text = "Hinweise:" & vbCrLf &
            "Wie sah das Subsystem vor x Jahren aus? Verwenden Sie das gleiche Inkrement wie beim System-Vergangenheit!" & vbCrLf &
            "Was war der Vorläufer des Subsystems?"
        Hauptfenster.rtbNFDSubVor.Enabled = False

        ' Future System
        Hauptfenster.tbNFDNach.Text = "Zeitpunkt eingeben"
        Hauptfenster.tbNFDNach.Enabled = False
        ' The future boxes use the singular heading "Hinweis:", matching their single question,
        ' whereas the present and past boxes carry two or three questions under "Hinweise:".
        Hauptfenster.rtbNFDSysNach.Text = "Hinweis:" & vbCrLf &
            "Wie könnte das System in x Jahren aussehen?"
        Hauptfenster.rtbNFDSysNach.Enabled = False
        ' Future Supersystem
        Hauptfenster.rtbNFDSuperNach.Text = "Hinweis:" & vbCrLf &
            "Wie könnte das Supersystem in x Jahren aussehen?"
        Hauptfenster.rtbNFDSuperNach.Enabled = False
        'Future Subsystem
        Hauptfenster.rtbNFDSubNach.Text = "Hinweis:" & vbCrLf &
            "Wie könnte das Subsystem in x Jahren aussehen?"
        Hauptfenster.rtbNFDSubNach.Enabled = False

        ' Bools:
        Hauptfenster.NFDSub = False
        ' NFDSub and NFDSuper are reset only in this method; none of the other panel resets touch
        ' them.
        Hauptfenster.NFDSuper = False
        ' Every method resets the same seven values (pNFDbool, TWbool, PWbool, SFAbool, EDBBool,
        ' mehrfach, mehrfachCount). NFD, FA, IV, WB, TR and FT leave all five booleans False,
        ' while EDB, PNFD, TW, PW and SFA each set only their own one to True.
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        ' mehrfachCount restarts at 1, not 0, in every method, so its value after any panel switch
        ' is 1.
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False
        ' pnl9FD is the only panel made visible; the list below hides pnlWelcome and every other
        ' panel, including each Anz panel.
        Hauptfenster.pnl9FD.Visible = True

        Hauptfenster.pnl9FDAnz.Visible = False
        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False
        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False
        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        ' Size & Location
        Hauptfenster.pnl9FD.Width = 810
        Hauptfenster.pnl9FD.Height = 610
        ' Every panel is placed at (259, 31). pnl9FD, pnlFA, pnlIV, pnlWB, pnlTR, pnlFT, pnlEDB
        ' and pnlpNFD get 810 by 610, while pnlTW, pnlPW and pnlSFA get 810 by 600. Size and
        ' location are set on every call, so designer values for these panels are replaced at run
        ' time.
        Hauptfenster.pnl9FD.Location = New Point(259, 31)


        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the FA panel. All mode flags end False, pnlFA is shown with its first tab selected,
    ''' tbFAName, tbFASys and rtbFAHfkt are blanked, and every grid and the lvFktmod list are
    ''' emptied.
    ''' </summary>
    Shared Function FA()

        'Reset FA-Controls
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = True
        Hauptfenster.pnlFAAnz.Visible = False
        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False
        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False


        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        ' The string "0" is converted implicitly to the number 0, so index 0 of tcFA becomes
        ' selected.
        Hauptfenster.tcFA.SelectedIndex = "0"
        Hauptfenster.tbFAName.Text = Nothing
        Hauptfenster.tbFASys.Text = Nothing
        Hauptfenster.rtbFAHfkt.Text = Nothing
        ' rtbFAHfkt is disabled together with the two component grids, so these inputs stay locked
        ' after a reset until other code enables them.
        Hauptfenster.rtbFAHfkt.Enabled = False

        Hauptfenster.dgvFAKompKomp.Rows.Clear()
        Hauptfenster.dgvFAKompKomp.Enabled = False

        Hauptfenster.dgvFAKompSuper.Rows.Clear()
        Hauptfenster.dgvFAKompSuper.Enabled = False

        Hauptfenster.dgvFAInt.Rows.Clear()
        ' Unlike every other grid reset in this class, dgvFAInt also loses its columns. After this
        ' call it has no column layout, so any code that adds rows to it must first rebuild the
        ' columns.
        Hauptfenster.dgvFAInt.Columns.Clear()
        ' Items.Clear removes the list entries but leaves the ListView's columns and view settings
        ' in place.
        Hauptfenster.lvFktmod.Items.Clear()

        'Size & Location
        Hauptfenster.pnlFA.Width = 810
        Hauptfenster.pnlFA.Height = 610
        Hauptfenster.pnlFA.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the IV panel. All mode flags end False, pnlIV is shown, cbIVinh is refilled with the
    ''' titles of database entries whose ID is "FA", and tbIVName, the combo text and the dgvIVMain
    ''' rows are cleared.
    ''' </summary>
    Shared Function IV()

        'Reset IV-Controls
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = True
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlIV.Width = 810
        Hauptfenster.pnlIV.Height = 610
        Hauptfenster.pnlIV.Location = New Point(259, 31)

        ' The query walks every Eintrag below any Datenbank element of XDocDB and keeps those
        ' whose first ID descendant has the value "FA". For each, it yields the value of the first
        ' Titel descendant. VB's Value on an empty sequence returns Nothing, so an Eintrag without
        ' an ID is skipped. Example: an Eintrag holding ID "FA" and Titel "Pumpe" contributes
        ' "Pumpe". If XDocDB is Nothing this line throws a NullReferenceException.
        Dim Database = From T As XElement In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                       Where T.Descendants("ID").Value = "FA"
                       Select T.Descendants("Titel").Value

        ' The items are cleared before the fill, so repeated calls do not stack copies, though
        ' duplicate titles in the database still appear once per entry. The query runs lazily,
        ' only when the For Each enumerates it, so it reads XDocDB as it stands at that moment.
        Hauptfenster.cbIVinh.Items.Clear()
        For Each Titel In Database
            Hauptfenster.cbIVinh.Items.Add(Titel)
        Next

        Hauptfenster.tbIVName.Text = Nothing
        ' Text is blanked after the fill, so the combo box shows empty text even though it now
        ' holds items.
        Hauptfenster.cbIVinh.Text = Nothing
        ' Only rows are removed, so the column layout of dgvIVMain stays intact.
        Hauptfenster.dgvIVMain.Rows.Clear()

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the WB panel the same way as IV and refills cbWBinh from the same "FA" entries. It
    ''' then empties the four grids dgvWBMain, dgvWBKosten, dgvWBFunkNorm and dgvWBKostenNorm and
    ''' selects the first tab.
    ''' </summary>
    Shared Function WB()

        'Reset WB-Controls
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False
        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False
        Hauptfenster.pnlWB.Visible = True

        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlWB.Width = 810
        Hauptfenster.pnlWB.Height = 610
        Hauptfenster.pnlWB.Location = New Point(259, 31)

        ' This is the same query as in IV and TR. A change to how entries are chosen must be made
        ' in all three copies to keep cbIVinh, cbWBinh and cbTRinh consistent.
        Dim Database = From T As XElement In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                       Where T.Descendants("ID").Value = "FA"
                       Select T.Descendants("Titel").Value

        Hauptfenster.cbWBinh.Items.Clear()
        For Each Titel In Database
            Hauptfenster.cbWBinh.Items.Add(Titel)
        Next
        Hauptfenster.cbWBinh.Text = Nothing

        Hauptfenster.tbWBName.Text = Nothing
        ' These four grids lose only their rows; their column definitions stay, unlike dgvFAInt in
        ' FA.
        Hauptfenster.dgvWBMain.Rows.Clear()
        Hauptfenster.dgvWBKosten.Rows.Clear()
        Hauptfenster.dgvWBFunkNorm.Rows.Clear()
        Hauptfenster.dgvWBKostenNorm.Rows.Clear()

        ' As in FA, the string "0" is converted implicitly to index 0. The tab control here is
        ' tcBWMain.
        Hauptfenster.tcBWMain.SelectedIndex = "0"

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the TR panel. cbTRinh is refilled from the same "FA" entries as IV and WB, and
    ''' tbTRName, the dgvTRFA rows and the lvTR list are cleared.
    ''' </summary>
    Shared Function TR()

        'Reset Tr-Controls
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False

        Hauptfenster.pnlTR.Visible = True
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlTR.Width = 810
        Hauptfenster.pnlTR.Height = 610
        Hauptfenster.pnlTR.Location = New Point(259, 31)

        Dim Database = From T As XElement In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                       Where T.Descendants("ID").Value = "FA"
                       Select T.Descendants("Titel").Value

        Hauptfenster.cbTRinh.Items.Clear()
        For Each Titel In Database
            Hauptfenster.cbTRinh.Items.Add(Titel)
        Next
        Hauptfenster.cbTRinh.Text = Nothing

        Hauptfenster.tbTRName.Text = Nothing
        Hauptfenster.dgvTRFA.Rows.Clear()
        ' cbTRKomp, cbTRFunk and cbTRNeuerFT are only emptied and get no items here, so they stay
        ' empty until other code fills them.
        Hauptfenster.cbTRKomp.Items.Clear()
        Hauptfenster.cbTRFunk.Items.Clear()
        Hauptfenster.cbTRNeuerFT.Items.Clear()
        Hauptfenster.lvTR.Items.Clear()

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing
    End Function

    ''' <summary>
    ''' Resets the FT panel by blanking the tbFT text boxes and both rbFTBas radio buttons. It
    ''' leaves every mode flag False and shows pnlFT; nothing is read from XDocDB.
    ''' </summary>
    Shared Function FT()

        'Reset Ft-Controls
        Hauptfenster.tbFTName.Text = Nothing
        Hauptfenster.tbFTSys.Text = Nothing
        Hauptfenster.tbFTFkt.Text = Nothing
        Hauptfenster.tbFTVor.Text = Nothing
        Hauptfenster.tbFTNach.Text = Nothing
        Hauptfenster.tbFTKon.Text = Nothing
        ' Both Text and Checked are cleared on rbFTBas1 and rbFTBas2, so neither radio button is
        ' selected and neither shows a label until other code sets one.
        Hauptfenster.rbFTBas1.Text = Nothing
        Hauptfenster.rbFTBas1.Checked = False
        Hauptfenster.rbFTBas2.Text = Nothing
        Hauptfenster.rbFTBas2.Checked = False
        Hauptfenster.tbFTEig.Text = Nothing
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = True
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlFT.Width = 810
        Hauptfenster.pnlFT.Height = 610
        Hauptfenster.pnlFT.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the EDB panel: tbEDBName and tbEDBAufName are blanked, pNFDSuperJetzt and
    ''' pNFDSubJetzt are cleared, and pnlEDB is shown.
    ''' </summary>
    Shared Function EDB()
        'Reset EDB-Controls

        'Edit-Mode: New Task
        Hauptfenster.tbEDBName.Text = Nothing
        'Edit-Mode: New Idea
        Hauptfenster.tbEDBAufName.Text = Nothing

        ' Bools:
        Hauptfenster.pNFDSuperJetzt = False
        Hauptfenster.pNFDSubJetzt = False
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        ' EDB is the only method in this class that sets EDBBool True; every other method sets it
        ' False.
        Hauptfenster.EDBBool = True
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = True
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls & others
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlEDB.Width = 810
        Hauptfenster.pnlEDB.Height = 610
        Hauptfenster.pnlEDB.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the pNFD panel to its question templates. The angle-bracket parts are placeholders
    ''' inside the Text itself. pNFDbool is set True here and by the display's Zurück.
    ''' </summary>
    Shared Function PNFD()

        'Reset pNFD-Controls
        Hauptfenster.tbpNFDName.Text = Nothing
        ' EDB and PNFD are the only methods here that reset pNFDSuperJetzt and pNFDSubJetzt.
        Hauptfenster.tbpNFDAufName.Text = Nothing
        Hauptfenster.pNFDSuperJetzt = False
        Hauptfenster.pNFDSubJetzt = False

        ' Present System
        Hauptfenster.rtbp9FDSysJetzt.Enabled = False
        Hauptfenster.tbpNFDtimeSysJetzt.Text = "Zeitpunkt eingeben"
        ' The placeholder wording differs by row. Present questions use <Zeitpunkt>, past ones
        ' <Zeitpunkt vor dem Problem>, and future ones <Zeitpunkt des existierenden Problems>
        ' together with <Oberziel>. One replacement string therefore cannot fill all rows.
        Hauptfenster.rtbp9FDSysJetzt.Text = "Frage: Wie kann das <technische System> selbst zum <Zeitpunkt> das <Problem> lösen?"
        ' Adjacent Supersystem
        Hauptfenster.rtbp9FDSuperJetzt.Text = "Frage: Wie kann das <Supersystem> zum <Zeitpunkt> das <Problem> lösen?"
        Hauptfenster.rtbp9FDSuperJetzt.Enabled = False
        ' Subsystem
        Hauptfenster.rtbp9FDSubJetzt.Text = "Frage: Wie kann das <Subsystem> zum <Zeitpunkt> das <Problem> lösen?"
        Hauptfenster.rtbp9FDSubJetzt.Enabled = False

        ' Past NFD 
        Hauptfenster.tbpNFDtimeSysVor.Text = "Zeitpunkt eingeben"
        Hauptfenster.tbpNFDtimeSysVor.Enabled = False
        ' The past questions ask what could be done before the problem so that it does not occur.
        ' The future questions ask how the higher goal can still be met at the time of the
        ' problem.
        Hauptfenster.rtbp9FDSysVor.Text = "Frage: Was kann das <System> zum <Zeitpunkt vor dem Problem> tun, damit das <Problem> nicht auftritt?"
        Hauptfenster.rtbp9FDSysVor.Enabled = False
        Hauptfenster.rtbp9FDSuperVor.Text = "Frage: Was kann das <Supersystem> zum <Zeitpunkt vor dem Problem> tun, damit das <Problem> nicht auftritt."
        Hauptfenster.rtbp9FDSuperVor.Enabled = False
        Hauptfenster.rtbp9FDSubVor.Text = "Frage: Was kann das <Subsystem> zum <Zeitpunkt vor dem <Problem> tun, damit das <Problem> nicht auftritt?"
        Hauptfenster.rtbp9FDSubVor.Enabled = False

        ' Future NFD 
        Hauptfenster.tbpNFDtimeSysNach.Text = "Zeitpunkt eingeben"
        Hauptfenster.tbpNFDtimeSysNach.Enabled = False
        Hauptfenster.rtbp9FDSysNach.Text = "Frage: Zum <Zeitpunkt des existierenden Problems>, was kann das <System> tun, um das <Oberziel> doch noch zu erfüllen?"
        Hauptfenster.rtbp9FDSysNach.Enabled = False
        Hauptfenster.rtbp9FDSuperNach.Text = "Frage: Zum <Zeitpunkt des existierenden Problems>, was kann <Supersystem> tun, um das <Oberziel> doch noch zu erfüllen?"
        Hauptfenster.rtbp9FDSuperNach.Enabled = False
        Hauptfenster.rtbp9FDSubNach.Text = "Frage: Zum <Zeitpunkt des existierenden Problems>, was kann <Subsystem> tun, um das <Oberziel> doch noch zu erfüllen?"
        Hauptfenster.rtbp9FDSubNach.Enabled = False

        ' Other Controls & others
        Hauptfenster.pNFDSuperJetzt = False
        Hauptfenster.pNFDSubJetzt = False
        ' PNFD is the only method that sets pNFDbool True; every other method, NFD included, sets
        ' it False.
        Hauptfenster.pNFDbool = True
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = True

        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls & others
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlpNFD.Width = 810
        Hauptfenster.pnlpNFD.Height = 610
        Hauptfenster.pnlpNFD.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the TW panel. It blanks the name, label and both Wenn/Dann/Aber rows, unchecks rbTW1
    ''' and rbTW2, and puts prompt text into cbDANN and cbABER. It also resets the four lbPrin
    ''' slots, clears the form fields Aber and Dann, raises TWbool and shows pnlTW.
    ''' </summary>
    Shared Function TW()

        'Reset TW-Controls

        Hauptfenster.tbTWName.Text = Nothing
        Hauptfenster.tbTWBezeichnung.Text = Nothing
        Hauptfenster.tbWennTW1.Text = Nothing
        Hauptfenster.tbDannTW1.Text = Nothing
        Hauptfenster.tbAberTW1.Text = Nothing
        Hauptfenster.tbWennTW2.Text = Nothing
        Hauptfenster.tbDannTW2.Text = Nothing
        Hauptfenster.tbAberTW2.Text = Nothing
        Hauptfenster.rbTW1.Checked = False
        Hauptfenster.rbTW2.Checked = False
        ' The prompts are written into the combo boxes' Text, so cbDANN.Text and cbABER.Text hold
        ' these sentences, not an empty value, until the user picks an entry.
        Hauptfenster.cbDANN.Text = "Wählen Sie den sich verbessernden Parameter."
        Hauptfenster.cbABER.Text = "Wählen Sie den sich verschlechternden Parameter."
        ' Each lbPrin label shows "-" while its matching Name label is blanked, so an unused slot
        ' displays a dash with no caption beside it.
        Hauptfenster.lbPrin1.Text = "-"
        Hauptfenster.lbPrin2.Text = "-"
        Hauptfenster.lbPrin3.Text = "-"
        Hauptfenster.lbPrin4.Text = "-"
        Hauptfenster.lbPrin1Name.Text = Nothing
        Hauptfenster.lbPrin2Name.Text = Nothing
        Hauptfenster.lbPrin3Name.Text = Nothing
        Hauptfenster.lbPrin4Name.Text = Nothing
        ' Aber and Dann are fields on Hauptfenster, separate from the cbABER and cbDANN controls.
        ' Clearing the controls and these fields together keeps them from disagreeing after a
        ' reset.
        Hauptfenster.Aber = Nothing
        Hauptfenster.Dann = Nothing

        ' Other Controls & others
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = True
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = True

        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls & others
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlTW.Width = 810
        Hauptfenster.pnlTW.Height = 600
        Hauptfenster.pnlTW.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the PW panel. It fills tbParameter, tbSOLL1, tbUM1, tbSOLL2 and tbUM2 with bracketed
    ''' templates and blanks tbParameter2. It resets six lbPrin…PW slots the same way TW resets its
    ''' four, then raises PWbool and shows pnlPW.
    ''' </summary>
    Shared Function PW()

        'Reset Pw-Controls'
        Hauptfenster.tbPWName.Text = Nothing
        Hauptfenster.tbPWBezeichnung.Text = Nothing
        ' The second row repeats the first with <Wert 2> and <Ziel 2>, but tbParameter2 is blanked
        ' instead of templated, and only tbUM2's template ends with a period.
        Hauptfenster.tbParameter.Text = "<Der Parameter / das Objekt>"
        Hauptfenster.tbSOLL1.Text = "den <Wert 1> annehmen"
        Hauptfenster.tbUM1.Text = "<Ziel 1> zu erreichen"
        Hauptfenster.tbParameter2.Text = Nothing
        Hauptfenster.tbSOLL2.Text = "den <Wert 2> annehmen"
        Hauptfenster.tbUM2.Text = "<Ziel 2> zu erreichen."
        Hauptfenster.cbMethode.Text = "Bitte eine Methode wählen"
        Hauptfenster.cbUntermethode.Text = "Richtung festlegen"
        Hauptfenster.lbPrin1PW.Text = "-"
        Hauptfenster.lbPrin2PW.Text = "-"
        Hauptfenster.lbPrin3PW.Text = "-"
        Hauptfenster.lbPrin4PW.Text = "-"
        Hauptfenster.lbPrin5PW.Text = "-"
        Hauptfenster.lbPrin6PW.Text = "-"
        Hauptfenster.lbPrin1PWName.Text = Nothing
        Hauptfenster.lbPrin2PWName.Text = Nothing
        Hauptfenster.lbPrin3PWName.Text = Nothing
        Hauptfenster.lbPrin4PWName.Text = Nothing
        Hauptfenster.lbPrin5PWName.Text = Nothing
        Hauptfenster.lbPrin6PWName.Text = Nothing
        Hauptfenster.Methode = Nothing
        ' Methode is reset to Nothing, but Untermethode is set to the same prompt string shown in
        ' cbUntermethode, so the field and the combo text match after a reset. A test of
        ' Untermethode against Nothing therefore will not see an unset state.
        Hauptfenster.Untermethode = "Richtung festlegen"

        ' Other Controls & others
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = True
        Hauptfenster.SFAbool = False
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = True

        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = False
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls & others
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size & Location
        Hauptfenster.pnlPW.Width = 810
        Hauptfenster.pnlPW.Height = 600
        Hauptfenster.pnlPW.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

    ''' <summary>
    ''' Resets the SFA panel to one default standard. The tbSFA fields are blanked, pbSFALsg gets
    ''' the embedded Lsg1 image from My.Resources, and the labels and description are set to
    ''' Standard 1.2.1 texts. SFAbool is then raised and pnlSFA shown.
    ''' </summary>
    Shared Function SFA()
        ' Reset SFA-Controls
        Hauptfenster.tbSFAName.Text = Nothing
        Hauptfenster.tbSFABezeichnung.Text = Nothing
        Hauptfenster.tbSFAS1.Text = Nothing
        Hauptfenster.tbSFAS2.Text = Nothing
        Hauptfenster.tbSFAF.Text = Nothing
        Hauptfenster.pbSFALsg.Image = My.Resources.Lsg1
        Hauptfenster.lbSFALsgwae.Text = "Standard 1.2.1"
        Hauptfenster.lbSFAGewName.Text = "Standard 1.2.1 und Standard 1.2.2"
        ' The description is fixed German text for Standard 1.2.1, matching the image and the two
        ' labels set just above. Changing the default standard means updating all four assignments
        ' together.
        Hauptfenster.rtbSFABeschr.Text = "Standard 1.2.1: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, das hinzufügen fremder Stoffe erlaubt ist und die Stoffe keinen direkten Kontakt benötigen, dann soll ein dritter, nach Möglichkeit leicht verfügbarer und billiger Stoff S3 zwischen die Stoffe S1 und S2 eingeführt werden."
        Hauptfenster.pNFDbool = False
        Hauptfenster.TWbool = False
        Hauptfenster.PWbool = False
        Hauptfenster.SFAbool = True
        Hauptfenster.EDBBool = False
        Hauptfenster.mehrfach = False
        Hauptfenster.mehrfachCount = 1

        'Visible & Unvisible
        Hauptfenster.pnlWelcome.Visible = False

        Hauptfenster.pnl9FD.Visible = False
        Hauptfenster.pnl9FDAnz.Visible = False

        Hauptfenster.pnlFA.Visible = False
        Hauptfenster.pnlFAAnz.Visible = False

        Hauptfenster.pnlIV.Visible = False
        Hauptfenster.pnlIVAnz.Visible = False

        Hauptfenster.pnlWB.Visible = False
        Hauptfenster.pnlWBAnz.Visible = False
        Hauptfenster.pnlTR.Visible = False
        Hauptfenster.pnlTRAnz.Visible = False
        Hauptfenster.pnlFT.Visible = False
        Hauptfenster.pnlFTAnz.Visible = False
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlpNFD.Visible = False
        Hauptfenster.pnlpNFDAnz.Visible = False
        Hauptfenster.pnlTW.Visible = False
        Hauptfenster.pnlTWAnz.Visible = False
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = False
        Hauptfenster.pnlSFA.Visible = True
        Hauptfenster.pnlSFAAnz.Visible = False

        ' Other Controls
        Hauptfenster.pnlAufgabeAnz.Visible = False
        Hauptfenster.pnlIdeeAnz.Visible = False
        Hauptfenster.pnlSFAIdeeAnz.Visible = False

        'Size Location
        Hauptfenster.pnlSFA.Width = 810
        Hauptfenster.pnlSFA.Height = 600
        Hauptfenster.pnlSFA.Location = New Point(259, 31)

        'selected Node null because collapsing ... :-/
        Hauptfenster.tvControll.SelectedNode = Nothing

    End Function

End Class
