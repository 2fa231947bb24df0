' Routes menu clicks on the main activities form to the program's learning, drawing, game, media
' and utility forms, and builds a fresh dialog for each click. The same activities appear in
' several parallel menus, so one form class is often opened by three or four handlers with
' identical bodies, and those handlers stay consistent only if they are edited together. Two other
' kinds of handler import files. The agent import asks AddAgents for a file, checks that
' MyAgentFunctions can load and unload it, and then copies it into MSAgents under the startup
' folder. The cursor import asks AddCursors for a file, checks that it can be built into a Cursor,
' and then copies it into MyCursors; no handler here keeps anything in fields between clicks.
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class MyActivities
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the multiplication activity as a modal dialog: ShowDialog blocks this handler, and
    ''' input to this form, until the activity closes. A new MathMulti is created on every click, so
    ''' this object carries nothing from one session into the next. ToolStripMenuItem82,
    ''' ToolStripMenuItem165 and ToolStripMenuItem112 open the same form from other menus.
    ''' </summary>
    Private Sub MathMultiplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MathMultiplicationToolStripMenuItem.Click
        Dim mymultiply As New MathMulti
        mymultiply.ShowDialog()
    End Sub

    ''' <summary>
    ''' Creates a new MathTables form on each click and waits for it to close. ToolStripMenuItem83,
    ''' 166 and 113 open the same form, so a change to how the tables are launched belongs in all
    ''' four handlers.
    ''' </summary>
    Private Sub MathTablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MathTablesToolStripMenuItem.Click
        Dim mymathtables As New MathTables
        mymathtables.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens LearnWords modally. ToolStripMenuItem85 and ToolStripMenuItem116 run the same two
    ''' steps, so the three entries stay equivalent only while they are edited together.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        Dim mylearnwords As New LearnWords
        mylearnwords.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Spellwords modally. ToolStripMenuItem86, ToolStripMenuItem170 and ToolStripMenuItem117
    ''' repeat these steps for their own menu entries.
    ''' </summary>
    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Dim myspellwords As New Spellwords
        myspellwords.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the whiteboard form modally and returns only after the user closes it, so any code
    ''' added after ShowDialog would run once the board is dismissed. ToolStripMenuItem88 and
    ''' ToolStripMenuItem121 open it too.
    ''' </summary>
    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        Dim myboard As New whiteboard
        myboard.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows ColorBite as a modal dialog. The DialogResult from ShowDialog is discarded, so how the
    ''' activity closes makes no difference to this form.
    ''' </summary>
    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        Dim mycolorbite As New ColorBite
        mycolorbite.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows ColorBook modally. ToolStripMenuItem90, ToolStripMenuItem176 and ToolStripMenuItem123
    ''' open the same form.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        Dim mycolorbook As New ColorBook
        mycolorbook.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows PaintBook modally. ToolStripMenuItem91, ToolStripMenuItem177 and ToolStripMenuItem124
    ''' open it as well.
    ''' </summary>
    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        Dim mypaintbook As New PaintBook
        mypaintbook.ShowDialog()
    End Sub
    ''' <summary>
    ''' The drawing-paper entry opens the ColorPaper form rather than a form named after drawing
    ''' paper. ToolStripMenuItem92, ToolStripMenuItem178 and ToolStripMenuItem125 open ColorPaper
    ''' the same way.
    ''' </summary>
    Private Sub DrawingPaperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawingPaperToolStripMenuItem.Click
        Dim mydrawingpaper As New ColorPaper
        mydrawingpaper.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Clock modally. This item, ClockToolStripMenuItem, ToolStripMenuItem180 and
    ''' ToolStripMenuItem127 each create their own Clock, so every click starts from the form's
    ''' initial state.
    ''' </summary>
    Private Sub ClockToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockToolStripMenuItem1.Click
        Dim myclock As New Clock
        myclock.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the Calendar form. CalendarToolStripMenuItem2 further down opens Draw_Calendar
    ''' instead, so the calendar items do not all lead to the same form.
    ''' </summary>
    Private Sub CalendarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarToolStripMenuItem1.Click
        Dim mydate As New Calendar
        mydate.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens MemorySkill modally. ToolStripMenuItem94, ToolStripMenuItem183 and
    ''' ToolStripMenuItem130 open the same form.
    ''' </summary>
    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        Dim mymemoryskill As New MemorySkill
        mymemoryskill.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Puzzles modally. ToolStripMenuItem95, ToolStripMenuItem184 and ToolStripMenuItem131
    ''' repeat these steps.
    ''' </summary>
    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        Dim mypuzzle As New Puzzles
        mypuzzle.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MyVideoList as a modal dialog. ToolStripMenuItem97, ToolStripMenuItem187 and
    ''' ToolStripMenuItem134 open the same list.
    ''' </summary>
    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        Dim videolist As New MyVideoList
        videolist.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MyAudioList as a modal dialog. ToolStripMenuItem98, ToolStripMenuItem188 and
    ''' ToolStripMenuItem135 open it too.
    ''' </summary>
    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
        Dim audiolist As New MyAudioList
        audiolist.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens WorldAround modally. ToolStripMenuItem99 and ToolStripMenuItem136 are its other
    ''' entries.
    ''' </summary>
    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click
        Dim myworldaround As New WorldAround
        myworldaround.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Rhymes modally. ToolStripMenuItem100 and ToolStripMenuItem137 open the same form.
    ''' </summary>
    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        Dim myrhymes As New Rhymes
        myrhymes.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Mysounds modally. ToolStripMenuItem101 and ToolStripMenuItem138 repeat this handler.
    ''' </summary>
    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        Dim mysound As New Mysounds
        mysound.ShowDialog()
    End Sub

    ''' <summary>
    ''' Imports an agent file in three stages, each of which can stop the next: the AddAgents dialog
    ''' picks the file, a load and unload through MyAgentFunctions checks that it works, and
    ''' File.Copy places it in MSAgents beside the executable. A failure at the check stage exits
    ''' before any copy, so nothing is written for an agent that fails the test.
    ''' ToolStripMenuItem104_Click and ToolStripMenuItem204_Click hold the same code and must be
    ''' kept in step with this one.
    ''' </summary>
    Private Sub ToolStripMenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem64.Click
        ' Created before the dialog is shown, so it exists even when the user cancels. It is used
        ' only for the load and unload check below.
        Dim myagntfunctns As New MyAgentFunctions
        Dim myDirpath As String
        Dim index As Integer
        Dim myaddagents As New AddAgents
        ' Only DialogResult.Cancel stops the import. Closing the dialog with its window button
        ' also gives Cancel; any other result goes on to read NewFileName and NewPicName.
        If myaddagents.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub ' nothing is loaded

        End If

        ' NewFileName is the source path passed to File.Copy, while NewPicName supplies both the
        ' agent name and the file name under MSAgents. The code relies on the dialog setting both
        ' before it closes with a result other than Cancel.
        Dim newfilepath As String = myaddagents.NewFileName
        Dim newfilename As String = myaddagents.NewPicName

        ' Gives the position of the last backslash, or -1 when there is none. With -1 the
        ' Substring below starts at 0 and keeps the whole string, so a bare name such as Robot.xyz
        ' and a path ending in \Robot.xyz give the same result.
        index = newfilename.LastIndexOf("\")

        Dim agentname As String = newfilename.Substring(index + 1)

        ' Drops the last four characters, which fits a dot plus a three-letter extension:
        ' Robot.xyz becomes Robot. The text must be at least four characters long or Substring
        ' throws, and this line sits outside both Try blocks.
        agentname = agentname.Substring(0, agentname.Length - 4)

        ' Loading and then unloading the agent by its trimmed name is the test. An exception from
        ' either call shows the message and exits before the copy.
        Try
            myagntfunctns.loadAgent(agentname)

            myagntfunctns.UnloadAgent(agentname)
        Catch ex As Exception

            MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
            Exit Sub

        End Try

        Try

            ' The destination appends the untrimmed NewPicName, including its extension and any
            ' folder part, to the MSAgents folder under Application.StartupPath. Only the load
            ' test uses the trimmed agentname.
            myDirpath = Application.StartupPath & "\MSAgents\" & newfilename
            ' File.Copy without an overwrite flag throws IOException when the destination already
            ' exists, and DirectoryNotFoundException when the MSAgents folder is absent. Both are
            ' handled by the catch below.
            File.Copy(newfilepath, myDirpath)
        Catch ex As Exception
            ' One message covers every copy failure, whether the file already exists, the folder
            ' is missing or access is denied; the handler then ends without further action.
            MessageBox.Show("Error in copying or agent already copies", "Add Agents")

        End Try

    End Sub
    ''' <summary>
    ''' Imports a cursor file. AddCursors picks the file, constructing a Cursor from it serves as
    ''' the format check, and a file that passes is copied into MyCursors under the startup folder.
    ''' ToolStripMenuItem105_Click and ToolStripMenuItem205_Click contain the same steps.
    ''' </summary>
    Private Sub ToolStripMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem65.Click
        Dim myDirpath As String
        Dim newfilename As String
        Dim myaddcursors As New AddCursors
        ' As in the agent import, only Cancel ends the handler at this point.
        If myaddcursors.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub ' nothing is loaded
        End If
        ' NewFileName is the file that is checked and copied. NewPicName is only the name the copy
        ' receives under MyCursors.
        Dim newfilepath As String = myaddcursors.NewFileName
        newfilename = myaddcursors.NewPicName

        'test cursor is ok
        Try
            ' load  cursor to test that it is ok
            Dim mycursor As New Cursor(newfilepath)
        Catch ex As Exception
            ' Reached when constructing the Cursor from the file throws, for example for a missing
            ' file or data that Windows Forms cannot read as a cursor. Exiting here keeps such
            ' files out of MyCursors.
            MessageBox.Show("Invalid Cursor", "Add Cursors")
            Exit Sub

        End Try

        Try
            ' NewPicName is appended unchanged to the MyCursors folder, so the name the dialog
            ' returns, extension included, becomes the stored file name.
            myDirpath = Application.StartupPath & "\MyCursors\" & newfilename
            ' Throws instead of replacing the file when a cursor of that name is already in
            ' MyCursors, because the overwrite flag is not passed.
            File.Copy(newfilepath, myDirpath)

        Catch ex As Exception
            ' One message serves every copy failure; the handler then returns.
            MessageBox.Show("Error in copying or already copied", "Add Cursors")

        End Try

    End Sub
    ''' <summary>
    ''' HelpToolStripMenuItem3_Click and HelpToolStripMenuItem4_Click make this same call.
    ''' </summary>
    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The path is built from Application.StartupPath, so evtelorhelp.chm must sit in the
        ' same folder as the executable. Me is passed as the parent of the help window.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    ''' <summary>
    ''' Opens IdentifyAlphabets modally. ToolStripMenuItem68 opens the same form from another menu.
    ''' </summary>
    Private Sub ToolStripMenuItem70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem70.Click
        Dim ialpha As New IdentifyAlphabets
        ialpha.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MissingLetters modally. ToolStripMenuItem69 repeats this handler.
    ''' </summary>
    Private Sub ToolStripMenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem71.Click
        Dim missingalphabets As New MissingLetters
        missingalphabets.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens numcounting modally. ToolStripMenuItem74 is the matching entry in another menu.
    ''' </summary>
    Private Sub ToolStripMenuItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem76.Click
        Dim numcount As New numcounting
        numcount.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MissingNumbers modally. ToolStripMenuItem75 opens it too.
    ''' </summary>
    Private Sub ToolStripMenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem77.Click
        Dim mymissingnumbers As New MissingNumbers
        mymissingnumbers.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens SpellNumbers modally. ToolStripMenuItem106 is its twin.
    ''' </summary>
    Private Sub ToolStripMenuItem78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem78.Click
        Dim numspell As New SpellNumbers
        numspell.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens RomanNum modally. ToolStripMenuItem160 and ToolStripMenuItem107 open the same form.
    ''' </summary>
    Private Sub RomanNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanNumbersToolStripMenuItem.Click
        Dim roman As New RomanNum
        roman.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Numtowords modally. ToolStripMenuItem161 and ToolStripMenuItem108 repeat this handler.
    ''' </summary>
    Private Sub NumberToWordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberToWordsToolStripMenuItem.Click
        Dim numword As New Numtowords
        numword.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens NumbersAdd modally. ToolStripMenuItem110 opens it from another menu.
    ''' </summary>
    Private Sub ToolStripMenuItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem80.Click
        Dim numad As New NumbersAdd
        numad.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens NumbersSub modally. ToolStripMenuItem111 is the matching entry.
    ''' </summary>
    Private Sub ToolStripMenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem81.Click
        Dim numsub As New NumbersSub
        numsub.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same body as MathMultiplicationToolStripMenuItem_Click; a separate MathMulti is created for
    ''' this click.
    ''' </summary>
    Private Sub ToolStripMenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem82.Click
        Dim mymultiplicaton As New MathMulti
        mymultiplicaton.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same body as MathTablesToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem83.Click
        Dim Tables As New MathTables
        Tables.ShowDialog()

    End Sub
    ''' <summary>
    ''' Opens CalcAge modally. ToolStripMenuItem167 and ToolStripMenuItem114 open the same form.
    ''' </summary>
    Private Sub CalculateAgeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateAgeToolStripMenuItem.Click
        Dim calage As New CalcAge
        calage.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem85.Click
        Dim mylearnwords As New LearnWords
        mylearnwords.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem86.Click
        Dim myspellwords As New Spellwords
        myspellwords.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens VisualDictionary modally. ToolStripMenuItem119 does the same; this is a different form
    ''' from the one ToolStripMenuItem172 opens.
    ''' </summary>
    Private Sub VisualDictionaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualDictionaryToolStripMenuItem.Click
        Dim myvisualdictionary As New VisualDictionary

        myvisualdictionary.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem89.Click
        Dim mycolorbite As New ColorBite
        mycolorbite.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem90.Click
        Dim mycolorbook As New ColorBook
        mycolorbook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem91.Click
        Dim mypaintbook As New PaintBook
        mypaintbook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem92.Click
        Dim mydrawingpaper As New ColorPaper
        mydrawingpaper.ShowDialog()
    End Sub
    Private Sub ClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockToolStripMenuItem.Click
        Dim myclock As New Clock
        myclock.ShowDialog()
    End Sub
    Private Sub CalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarToolStripMenuItem.Click
        Dim mycalendar As New Calendar
        mycalendar.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem94.Click
        Dim mymemoryskill As New MemorySkill
        mymemoryskill.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem95.Click
        Dim mypuzzles As New Puzzles
        mypuzzles.ShowDialog()
    End Sub
    Private Sub ScrambleNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrambleNumbersToolStripMenuItem.Click
        Dim myscramblenumbers As New ScrambleNumbers
        myscramblenumbers.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem97.Click
        Dim videolist As New MyVideoList
        videolist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem98.Click
        Dim audiolist As New MyAudioList
        audiolist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem99.Click
        Dim myworldaround As New WorldAround
        myworldaround.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem100.Click
        Dim myrhymes As New Rhymes
        myrhymes.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem101.Click
        Dim mysound As New Mysounds
        mysound.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens photoalbum modally. ToolStripMenuItem193 and ToolStripMenuItem140 open it as well.
    ''' </summary>
    Private Sub PhotoAlbumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotoAlbumsToolStripMenuItem.Click
        Dim myphotoalbum As New photoalbum
        myphotoalbum.ShowDialog()
    End Sub
    ''' <summary>
    ''' The address-book item opens the PhoneBook form, as ToolStripMenuItem141 does.
    ''' ToolStripMenuItem194 opens a separate MyAddressBook form.
    ''' </summary>
    Private Sub MyAddressBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyAddressBookToolStripMenuItem.Click
        Dim myphonebook As New PhoneBook
        myphonebook.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens BirthdayList modally. ToolStripMenuItem195 and ToolStripMenuItem142 open the same
    ''' form.
    ''' </summary>
    Private Sub MyBirthdayListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBirthdayListToolStripMenuItem.Click
        Dim mybirthday As New BirthdayList
        mybirthday.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens SnakeGame modally. ToolStripMenuItem198, ToolStripMenuItem145 and
    ''' SnakeToolStripMenuItem1_Click open it too.
    ''' </summary>
    Private Sub SnakeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnakeToolStripMenuItem.Click
        Dim mysnake As New SnakeGame
        mysnake.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens BlockForm modally. ToolStripMenuItem199 and ToolStripMenuItem146 repeat this handler.
    ''' </summary>
    Private Sub MovingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovingToolStripMenuItem.Click
        Dim myblockform As New BlockForm
        myblockform.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Myinternet modally. ToolStripMenuItem202 and ToolStripMenuItem149 open the same form.
    ''' </summary>
    Private Sub InternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetToolStripMenuItem.Click
        Dim internetform As New Myinternet
        internetform.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same agent import as ToolStripMenuItem64_Click: cancel check, name trimming, load and unload
    ''' test, then a copy into MSAgents. A change to any stage should be made in all three copies.
    ''' </summary>
    Private Sub ToolStripMenuItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem104.Click
        Dim myagntfunctns As New MyAgentFunctions
        Dim myDirpath As String
        Dim index As Integer
        Dim myaddagents As New AddAgents
        If myaddagents.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub ' nothing is loaded

        End If

        Dim newfilepath As String = myaddagents.NewFileName
        Dim newfilename As String = myaddagents.NewPicName

        ' As in the first agent import, -1 here keeps the whole name.
        index = newfilename.LastIndexOf("\")

        Dim agentname As String = newfilename.Substring(index + 1)

        ' Needs at least four characters left after the last backslash; Robot.xyz becomes Robot.
        agentname = agentname.Substring(0, agentname.Length - 4)

        ' Any exception from the load or unload call ends the import before the copy.
        Try
            myagntfunctns.loadAgent(agentname)

            myagntfunctns.UnloadAgent(agentname)
        Catch ex As Exception

            MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
            Exit Sub

        End Try

        Try

            myDirpath = Application.StartupPath & "\MSAgents\" & newfilename
            ' Throws into the catch below when the file already exists in MSAgents or the folder
            ' is missing.
            File.Copy(newfilepath, myDirpath)
        Catch ex As Exception
            MessageBox.Show("Error in copying or agent already copies", "Add Agents")

        End Try

    End Sub
    ''' <summary>
    ''' Same cursor import as ToolStripMenuItem65_Click: the file must build into a Cursor before it
    ''' is copied into MyCursors.
    ''' </summary>
    Private Sub ToolStripMenuItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem105.Click
        Dim myDirpath As String
        Dim newfilename As String
        Dim myaddcursors As New AddCursors
        If myaddcursors.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub ' nothing is loaded
        End If
        Dim newfilepath As String = myaddcursors.NewFileName
        newfilename = myaddcursors.NewPicName

        'test cursor is ok
        Try
            ' load  cursor to test that it is ok
            Dim mycursor As New Cursor(newfilepath)
        Catch ex As Exception
            MessageBox.Show("Invalid Cursor", "Add Cursors")
            Exit Sub

        End Try

        Try
            myDirpath = Application.StartupPath & "\MyCursors\" & newfilename
            ' Without overwrite, a cursor that is already present under that name goes to the
            ' catch below.
            File.Copy(newfilepath, myDirpath)

        Catch ex As Exception
            MessageBox.Show("Error in copying or already copied", "Add Cursors")

        End Try

    End Sub
    ''' <summary>
    ''' Same help call as HelpToolStripMenuItem2_Click: the help file is expected next to the
    ''' executable.
    ''' </summary>
    Private Sub HelpToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    ''' <summary>
    ''' Opens whiteboard modally, like ToolStripMenuItem49_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem88.Click
        Dim myboard As New whiteboard
        myboard.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem160.Click
        Dim roman As New RomanNum
        roman.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem161.Click
        Dim numword As New Numtowords
        numword.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem165.Click
        Dim mymultiplicaton As New MathMulti
        mymultiplicaton.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem166.Click
        Dim tables As New MathTables
        tables.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem167.Click
        Dim calage As New CalcAge
        calage.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Spellwords, like ToolStripMenuItem47_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem170.Click
        Dim myspellwords As New Spellwords
        myspellwords.ShowDialog()
    End Sub
    ''' <summary>
    ''' Dictionary here resolves to a form class, as the ShowDialog call shows, not the generic
    ''' collection, which would need type arguments. It is a different form from VisualDictionary.
    ''' </summary>
    Private Sub ToolStripMenuItem172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem172.Click
        Dim mydictionary As New Dictionary
        mydictionary.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem176.Click
        Dim mycolorbook As New ColorBook
        mycolorbook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem177.Click
        Dim mypaintbook As New PaintBook
        mypaintbook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem178.Click
        Dim mydrawingpaper As New ColorPaper
        mydrawingpaper.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem180.Click
        Dim myclock As New Clock
        myclock.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem181.Click
        Dim mycalendar As New Calendar
        mycalendar.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem183.Click
        Dim mymemoryskill As New MemorySkill
        mymemoryskill.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem184.Click
        Dim mypuzzles As New Puzzles
        mypuzzles.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem185.Click
        Dim myscramblenumbers As New ScrambleNumbers
        myscramblenumbers.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens TextTwist modally. TextTwistToolStripMenuItem opens the same form.
    ''' </summary>
    Private Sub TextTwistToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTwistToolStripMenuItem1.Click
        Dim mytext As New TextTwist
        mytext.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem187.Click
        Dim videolist As New MyVideoList
        videolist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem188.Click
        Dim audiolist As New MyAudioList
        audiolist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem193.Click
        Dim myphotoalbum As New photoalbum
        myphotoalbum.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MyAddressBook, whereas the item named MyAddressBookToolStripMenuItem opens PhoneBook,
    ''' so these two entries lead to different forms.
    ''' </summary>
    Private Sub ToolStripMenuItem194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem194.Click
        Dim myphonebook As New MyAddressBook
        myphonebook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem195.Click
        Dim mybirthdaylist As New BirthdayList
        mybirthdaylist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem198.Click
        Dim mysnake As New SnakeGame
        mysnake.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem199.Click
        Dim myblockform As New BlockForm
        myblockform.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem202.Click
        Dim mymyinternet As New Myinternet
        mymyinternet.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Myword modally. WordToolStripMenuItem repeats this handler.
    ''' </summary>
    Private Sub WordToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordToolStripMenuItem1.Click
        Dim wordform As New Myword
        wordform.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens VendingMachine modally; no other handler here opens it.
    ''' </summary>
    Private Sub VendingMachineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendingMachineToolStripMenuItem.Click
        Dim myvendingmac As New VendingMachine
        myvendingmac.ShowDialog()
    End Sub
    ''' <summary>
    ''' Third copy of the agent import from ToolStripMenuItem64_Click, with the same cancel check,
    ''' trimming, load test and copy.
    ''' </summary>
    Private Sub ToolStripMenuItem204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem204.Click
        Dim myagntfunctns As New MyAgentFunctions
        Dim myDirpath As String
        Dim index As Integer
        Dim myaddagents As New AddAgents
        If myaddagents.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub ' nothing is loaded

        End If

        Dim newfilepath As String = myaddagents.NewFileName
        Dim newfilename As String = myaddagents.NewPicName

        ' A missing backslash gives -1, so Substring starts at 0.
        index = newfilename.LastIndexOf("\")

        Dim agentname As String = newfilename.Substring(index + 1)

        ' The trimmed name must come from at least four characters, or Substring throws outside
        ' the Try.
        agentname = agentname.Substring(0, agentname.Length - 4)

        Try
            myagntfunctns.loadAgent(agentname)

            myagntfunctns.UnloadAgent(agentname)
        Catch ex As Exception

            MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
            Exit Sub

        End Try

        Try

            myDirpath = Application.StartupPath & "\MSAgents\" & newfilename
            ' Without overwrite, an existing agent file, or an absent MSAgents folder, sends
            ' control to the catch.
            File.Copy(newfilepath, myDirpath)
        Catch ex As Exception
            MessageBox.Show("Error in copying or agent already copies", "Add Agents")

        End Try

    End Sub
    ''' <summary>
    ''' Third copy of the cursor import from ToolStripMenuItem65_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem205.Click
        Dim myDirpath As String
        Dim newfilename As String
        Dim myaddcursors As New AddCursors
        If myaddcursors.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub ' nothing is loaded
        End If
        Dim newfilepath As String = myaddcursors.NewFileName
        newfilename = myaddcursors.NewPicName

        'test cursor is ok
        Try
            ' load  cursor to test that it is ok
            Dim mycursor As New Cursor(newfilepath)
        Catch ex As Exception
            MessageBox.Show("Invalid Cursor", "Add Cursors")
            Exit Sub

        End Try

        Try
            myDirpath = Application.StartupPath & "\MyCursors\" & newfilename
            ' Copies into MyCursors without overwrite, so a repeated import reaches the catch
            ' below.
            File.Copy(newfilepath, myDirpath)

        Catch ex As Exception
            MessageBox.Show("Error in copying or already copied", "Add Cursors")

        End Try

    End Sub
    ''' <summary>
    ''' Same help call as HelpToolStripMenuItem2_Click.
    ''' </summary>
    Private Sub HelpToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    ''' <summary>
    ''' Opens Draw_Calendar, which is a different form from the Calendar opened by the other
    ''' calendar entries.
    ''' </summary>
    Private Sub CalendarToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarToolStripMenuItem2.Click
        Dim mycalendar As New Draw_Calendar
        mycalendar.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens SnakeGame, like SnakeToolStripMenuItem_Click.
    ''' </summary>
    Private Sub SnakeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mysnake As New SnakeGame
        mysnake.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the ASCII form modally.
    ''' </summary>
    Private Sub ASCIITableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASCIITableToolStripMenuItem.Click
        Dim myascii As New ASCII
        myascii.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens HardwareInfo modally; this handler reads no hardware data itself.
    ''' </summary>
    Private Sub HardwareInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HardwareInfoToolStripMenuItem.Click
        Dim myhardware As New HardwareInfo
        myhardware.ShowDialog()
    End Sub
    ''' <summary>
    ''' Only opens the EmptyRecycleBin form; this handler empties nothing itself.
    ''' </summary>
    Private Sub EmptyRecycleBinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmptyRecycleBinToolStripMenuItem.Click
        Dim myrecycle As New EmptyRecycleBin
        myrecycle.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens WorldClock modally; it is separate from the Clock form.
    ''' </summary>
    Private Sub WorldClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorldClockToolStripMenuItem.Click
        Dim myworldclock As New WorldClock
        myworldclock.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Wall_Paper modally.
    ''' </summary>
    Private Sub WallPaperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallPaperToolStripMenuItem.Click
        Dim wallpaper As New Wall_Paper
        wallpaper.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MediaManagement modally.
    ''' </summary>
    Private Sub MediaManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaManagementToolStripMenuItem.Click
        Dim mymedia As New MediaManagement
        mymedia.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens AnimalMatch. AnimalMatchToolStripMenuItem1_Click has the same body, so both entries
    ''' open their own instance.
    ''' </summary>
    Private Sub AnimalMatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimalMatchToolStripMenuItem.Click
        Dim myanimal As New AnimalMatch
        myanimal.ShowDialog()
    End Sub
    Private Sub AnimalMatchToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimalMatchToolStripMenuItem1.Click
        Dim myanimal As New AnimalMatch
        myanimal.ShowDialog()
    End Sub


    ''' <summary>
    ''' Opens OnlineRadio modally.
    ''' </summary>
    Private Sub OnlineRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineRadioToolStripMenuItem.Click
        Dim myradio As New OnlineRadio
        myradio.ShowDialog()
    End Sub
    ''' <summary>
    ''' The empty parentheses after LengthConversion change nothing; the constructor call is the
    ''' same as in the handlers that omit them.
    ''' </summary>
    Private Sub LengthConversionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LengthConversionToolStripMenuItem.Click
        Dim mylength As New LengthConversion()
        mylength.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same body as LengthConversionToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mylength As New LengthConversion()
        mylength.ShowDialog()
    End Sub
    Private Sub LengthConversionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mylength As New LengthConversion()
        mylength.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens Translate modally. LanguageTranslateToolStripMenuItem1_Click and
    ''' LanguageTranslateToolStripMenuItem2_Click repeat this body.
    ''' </summary>
    Private Sub LanguageTranslateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanguageTranslateToolStripMenuItem.Click
        Dim mylanguage As New Translate()
        mylanguage.ShowDialog()
    End Sub
    Private Sub LanguageTranslateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mylanguage As New Translate()
        mylanguage.ShowDialog()
    End Sub
    Private Sub LanguageTranslateToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mylanguage As New Translate()
        mylanguage.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens TempCon modally. TemperatureConversionToolStripMenuItem1_Click has the same body.
    ''' </summary>
    Private Sub TemperatureConversionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemperatureConversionToolStripMenuItem.Click
        Dim mytemp As New TempCon
        mytemp.ShowDialog()
    End Sub
    Private Sub TemperatureConversionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mytemp As New TempCon
        mytemp.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MyCanvas modally. ToolStripMenuItem157_Click repeats this body.
    ''' </summary>
    Private Sub MyCanvasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim canvas As New MyCanvas
        canvas.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim canvas As New MyCanvas
        canvas.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem142.Click
        Dim mybirthdaylist As New BirthdayList
        mybirthdaylist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem141.Click
        Dim myphonebook As New PhoneBook
        myphonebook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem119.Click
        Dim myvisualdictionary As New VisualDictionary

        myvisualdictionary.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens frmCalculator modally. CalculatorToolStripMenuItem1_Click and
    ''' CalculatorToolStripMenuItem2_Click have identical bodies.
    ''' </summary>
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Dim mycalculator As New frmCalculator
        mycalculator.ShowDialog()

    End Sub
    Private Sub CalculatorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mycalculator As New frmCalculator
        mycalculator.ShowDialog()
    End Sub
    Private Sub CalculatorToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mycalculator As New frmCalculator
        mycalculator.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens IdentifyAlphabets, like ToolStripMenuItem70_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        Dim ialpha As New IdentifyAlphabets
        ialpha.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
        Dim missingalphabets As New MissingLetters
        missingalphabets.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem74.Click
        Dim numcount As New numcounting
        numcount.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem75.Click
        Dim mymissingnumbers As New MissingNumbers
        mymissingnumbers.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem106.Click
        Dim numspell As New SpellNumbers
        numspell.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem107.Click
        Dim roman As New RomanNum
        roman.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem108.Click
        Dim numword As New Numtowords
        numword.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem110.Click
        Dim numad As New NumbersAdd
        numad.ShowDialog()

    End Sub
    Private Sub ToolStripMenuItem111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem111.Click
        Dim numsub As New NumbersSub
        numsub.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MathMulti, the fourth entry for this form.
    ''' </summary>
    Private Sub ToolStripMenuItem112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem112.Click
        Dim mymultiplicaton As New MathMulti
        mymultiplicaton.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens MathTables, like MathTablesToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem113.Click
        Dim tables As New MathTables
        tables.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem114.Click
        Dim calage As New CalcAge
        calage.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens LearnWords, like ToolStripMenuItem46_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem116.Click
        Dim mylearn As New LearnWords
        mylearn.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem117.Click
        Dim myspeller As New Spellwords
        myspeller.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem121.Click
        Dim myboard As New whiteboard
        myboard.ShowDialog()

    End Sub
    Private Sub ToolStripMenuItem122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem122.Click
        Dim mycolorbite As New ColorBite
        mycolorbite.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem123.Click
        Dim mycolorbook As New ColorBook
        mycolorbook.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem124.Click
        Dim mypaintbook As New PaintBook
        mypaintbook.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens ColorPaper, the same form the drawing-paper items open.
    ''' </summary>
    Private Sub ToolStripMenuItem125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem125.Click
        Dim mycolorpaper As New ColorPaper
        mycolorpaper.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem127.Click
        Dim myclock As New Clock
        myclock.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem128.Click
        Dim mycalendar As New Calendar
        mycalendar.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem130.Click
        Dim mymemory As New MemorySkill
        mymemory.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem131.Click
        Dim mypuzzle As New Puzzles
        mypuzzle.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem132.Click
        Dim myscramble As New ScrambleNumbers
        myscramble.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens TextTwist, like TextTwistToolStripMenuItem1_Click.
    ''' </summary>
    Private Sub TextTwistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTwistToolStripMenuItem.Click
        Dim mytext As New TextTwist
        mytext.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem134.Click
        Dim videolist As New MyVideoList
        videolist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem135.Click
        Dim audiolist As New MyAudioList
        audiolist.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem136.Click
        Dim myworldaround As New WorldAround
        myworldaround.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem137.Click
        Dim myrhymes As New Rhymes
        myrhymes.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem138.Click
        Dim mysound As New Mysounds
        mysound.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem140.Click
        Dim myphotoalbum As New photoalbum
        myphotoalbum.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem145.Click
        Dim mysnake As New SnakeGame
        mysnake.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem146.Click
        Dim myblockform As New BlockForm
        myblockform.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem149.Click
        Dim internetform As New Myinternet
        internetform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Myword, like WordToolStripMenuItem1_Click.
    ''' </summary>
    Private Sub WordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordToolStripMenuItem.Click
        Dim wordform As New Myword
        wordform.ShowDialog()
    End Sub
    Private Sub ExplorerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
