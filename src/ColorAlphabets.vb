''' <summary>
''' Form that shows the 26 letters as pictures in one of fifteen styles and has the agent character
''' say a letter when its picture is clicked. ColorSeq picks the style, UpperFlg decides whether the
''' spoken letter is upper or lower case, and CtlAgent drives the character for the whole life of
''' the form.
''' </summary>
Public Class ColorAlphabets

    ''' <summary>
    ''' One agent helper per form instance. Every speak, play, load and unload call on this form
    ''' goes through it, so the character loaded here is the one unloaded in FormClosed.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the character currently loaded. Init fills it from the first line of
    ''' AgentCookie.dat, or with "Merlin" when that line is missing. GetNewAgent replaces it.
    ''' UnloadAgent is always called with this value, so it must name the character that is actually
    ''' loaded at that moment.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Cursor file name chosen in the cursor dialog. It is relative to the MyCursors folder under
    ''' the startup path.
    ''' </summary>
    Dim TempCursor As String
    ''' <summary>
    ''' Current picture style. The working range is 1 to NumofSeq. GetNewAlphabets has cases for 1
    ''' to 15 only, so any other value leaves the pictures and UpperFlg exactly as they were.
    ''' </summary>
    Dim ColorSeq As Integer
    ''' <summary>
    ''' Upper bound used when ButtonChange wraps ColorSeq back to 1. It must equal the number of
    ''' Case branches in GetNewAlphabets. If it were larger, some clicks would change nothing on
    ''' screen. If it were smaller, the last styles could never be reached by clicking.
    ''' </summary>
    Dim NumofSeq As Integer
    ''' <summary>
    ''' True for styles 1 to 14 and False for style 15. The 26 click handlers read it to choose "A"
    ''' or "a". It is set inside each Case, so it always matches the style last selected.
    ''' </summary>
    Dim UpperFlg As Boolean
#Region " Events "
    ''' <summary>
    ''' Says goodbye, waits, then unloads the character. The five-second pause holds the UI thread
    ''' before UnloadAgent, so the character stays loaded while the wave and the farewell are still
    ''' playing.
    ''' </summary>
    Private Sub ColorAlphabets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        ' Must come after the pause and must use TempMSagent. After a character change in
        ' GetNewAgent, this is the name of the new character, not the one loaded at start.
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Order matters here. Init must run before loadAgent because Init is what sets TempMSagent and
    ''' the cursor. The style counters are set after the greeting, and GetNewAlphabets runs last, so
    ''' the pictures are filled only once everything else is ready.
    ''' </summary>
    Private Sub ColorAlphabets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "Click on alphabets"
        ' The icon is read from the System Files folder under the startup path. If the file is
        ' missing, this line throws inside Load.
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Reads both cookie files. If the agent cookie cannot be read, it shows a message and
        ' closes the form.
        Call Init()
        ' Uses the name Init just read. Moving this above Init would pass Nothing to loadAgent.
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn alphabets together and have fun with alphabets")
        ' Load runs before the window is first shown. This five-second pause therefore delays the
        ' first appearance of the form while the greeting plays.
        System.Threading.Thread.Sleep(5000)
        ' Start at style 15, the only style with UpperFlg False, so the first screen shows the set
        ' whose clicks speak lower case letters. NumofSeq is set to 15 here, so the first
        ' ButtonChange click wraps to style 1 (15 + 1 = 16, which is greater than 15, so 1).
        ColorSeq = 15
        NumofSeq = 15
        GetNewAlphabets()
    End Sub
    ''' <summary>
    ''' Steps to the next picture style and wraps around. For example, 3 becomes 4, 14 becomes 15,
    ''' and 15 becomes 16 and then 1. Each click reloads all 26 pictures from disk.
    ''' </summary>
    Private Sub ButtonChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChange.Click
        ColorSeq = ColorSeq + 1
        ' Uses a greater-than test, so ColorSeq = NumofSeq is still a valid style. Only NumofSeq +
        ' 1 wraps to 1.
        If ColorSeq > NumofSeq Then
            ColorSeq = 1
        End If
        GetNewAlphabets()
    End Sub
    ''' <summary>
    ''' Loads the 26 pictures for the style in ColorSeq from the "Color Alphabets" folder under the
    ''' startup path, and sets UpperFlg for that style. Image.FromFile throws if a file is missing
    ''' or cannot be read. Boxes filled before the failing line then already show the new style,
    ''' while the rest still show the old one. The paths use "/": Mono's GDI+ opens the file
    ''' itself, where "\" is no separator.
    ''' </summary>
    Private Sub GetNewAlphabets()
        ' Each Case has to assign all 26 boxes. A line left out keeps that box showing the
        ' previous style's picture.
        Select Case ColorSeq
            ' Styles 1 to 8 use the pattern "<style>_<letter>.wmf". For example, style 3 and
            ' letter K give "3_K.wmf".
            Case 1
                ' Set together with the pictures, so the spoken case follows the style now on
                ' screen.
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/1_Z.wmf")
            Case 2
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/2_Z.wmf")
            Case 3
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/3_Z.wmf")
            Case 4
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/4_Z.wmf")
            Case 5
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/5_Z.wmf")
            Case 6
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/6_Z.wmf")
            Case 7
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/7_Z.wmf")
            Case 8
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_A.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_B.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_C.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_D.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_E.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_F.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_G.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_H.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_I.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_J.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_K.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_L.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_M.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_N.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_O.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_P.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_Q.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_R.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_S.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_T.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_U.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_V.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_W.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_X.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_Y.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/8_Z.wmf")
            Case 9
                UpperFlg = True
                ' Styles 9 to 11 put the letter first and a number second. Style 9 uses "_1", 10
                ' uses "_2" and 11 uses "_3", so the number is the style minus 8. For example, 10
                ' − 8 = 2 gives "B_2.wmf" for B.
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/A_1.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B_1.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/C_1.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/D_1.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/E_1.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/F_1.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/G_1.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/H_1.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/I_1.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/J_1.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/K_1.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/L_1.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/M_1.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/N_1.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/O_1.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/P_1.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Q_1.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/R_1.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/S_1.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/T_1.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/U_1.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/V_1.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/W_1.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/X_1.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Y_1.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Z_1.wmf")
            Case 10
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/A_2.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B_2.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/C_2.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/D_2.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/E_2.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/F_2.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/G_2.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/H_2.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/I_2.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/J_2.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/K_2.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/L_2.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/M_2.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/N_2.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/O_2.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/P_2.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Q_2.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/R_2.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/S_2.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/T_2.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/U_2.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/V_2.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/W_2.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/X_2.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Y_2.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Z_2.wmf")
            Case 11
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/A_3.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B_3.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/C_3.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/D_3.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/E_3.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/F_3.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/G_3.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/H_3.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/I_3.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/J_3.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/K_3.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/L_3.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/M_3.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/N_3.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/O_3.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/P_3.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Q_3.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/R_3.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/S_3.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/T_3.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/U_3.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/V_3.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/W_3.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/X_3.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Y_3.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Z_3.wmf")
            Case 12
                UpperFlg = True
                ' Styles 12 to 14 use a word suffix instead of a number: "_ANGEL" here, "_BOX" in
                ' 13 and "_CHISEL" in 14. An example is "Q_ANGEL.wmf".
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/A_ANGEL.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B_ANGEL.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/C_ANGEL.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/D_ANGEL.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/E_ANGEL.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/F_ANGEL.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/G_ANGEL.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/H_ANGEL.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/I_ANGEL.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/J_ANGEL.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/K_ANGEL.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/L_ANGEL.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/M_ANGEL.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/N_ANGEL.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/O_ANGEL.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/P_ANGEL.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Q_ANGEL.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/R_ANGEL.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/S_ANGEL.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/T_ANGEL.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/U_ANGEL.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/V_ANGEL.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/W_ANGEL.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/X_ANGEL.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Y_ANGEL.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Z_ANGEL.wmf")
            Case 13
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/A_BOX.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B_BOX.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/C_BOX.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/D_BOX.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/E_BOX.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/F_BOX.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/G_BOX.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/H_BOX.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/I_BOX.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/J_BOX.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/K_BOX.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/L_BOX.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/M_BOX.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/N_BOX.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/O_BOX.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/P_BOX.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Q_BOX.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/R_BOX.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/S_BOX.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/T_BOX.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/U_BOX.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/V_BOX.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/W_BOX.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/X_BOX.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Y_BOX.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Z_BOX.wmf")
            Case 14
                UpperFlg = True
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/A_CHISEL.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B_CHISEL.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/C_CHISEL.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/D_CHISEL.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/E_CHISEL.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/F_CHISEL.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/G_CHISEL.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/H_CHISEL.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/I_CHISEL.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/J_CHISEL.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/K_CHISEL.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/L_CHISEL.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/M_CHISEL.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/N_CHISEL.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/O_CHISEL.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/P_CHISEL.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Q_CHISEL.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/R_CHISEL.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/S_CHISEL.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/T_CHISEL.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/U_CHISEL.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/V_CHISEL.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/W_CHISEL.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/X_CHISEL.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Y_CHISEL.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/Z_CHISEL.wmf")
            Case 15
                ' The only style with UpperFlg False, so clicking any picture in this set makes
                ' the character say the lower case letter.
                UpperFlg = False
                ' These file names do not follow the order of the letters, so each file is tied to
                ' its own box only by the line it is on. When adding or editing entries, keep each
                ' file with its box rather than renumbering them in sequence.
                PictureBoxA.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS76.wmf")
                PictureBoxB.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS77.wmf")
                PictureBoxC.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS78.wmf")
                PictureBoxD.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS79.wmf")
                PictureBoxE.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS80.wmf")
                PictureBoxF.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS81.wmf")
                PictureBoxG.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS82.wmf")
                PictureBoxH.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS84.wmf")
                PictureBoxI.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS83.wmf")
                PictureBoxJ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPSA0.wmf")
                PictureBoxK.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS85.wmf")
                PictureBoxL.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS86.wmf")
                PictureBoxM.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS87.wmf")
                PictureBoxN.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPSA1.wmf")
                PictureBoxO.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS98.wmf")
                PictureBoxP.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS95.wmf")
                PictureBoxQ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS96.wmf")
                PictureBoxR.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS97.wmf")
                PictureBoxS.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS94.wmf")
                PictureBoxT.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS88.wmf")
                PictureBoxU.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS89.wmf")
                PictureBoxV.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS90.wmf")
                PictureBoxW.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS91.wmf")
                PictureBoxX.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS92.wmf")
                PictureBoxY.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS93.wmf")
                PictureBoxZ.Image = Image.FromFile(Application.StartupPath & "/Color Alphabets/B8CAPS99.wmf")
        End Select
    End Sub
    ''' <summary>
    ''' Pattern shared by all 26 click handlers: speak the letter in the case given by UpperFlg,
    ''' then hold the UI thread for one second. Clicks made during that second wait in the message
    ''' queue and are handled afterwards, one after another. To change the behaviour, all 26
    ''' handlers have to be edited alike.
    ''' </summary>
    Private Sub PictureBoxA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxA.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("A")
        Else
            CtlAgent.speakAgent("a")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxB.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("B")
        Else
            CtlAgent.speakAgent("b")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxC.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("C")
        Else
            CtlAgent.speakAgent("c")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxD.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("D")
        Else
            CtlAgent.speakAgent("d")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxE.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("E")
        Else
            CtlAgent.speakAgent("e")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxF.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("F")
        Else
            CtlAgent.speakAgent("f")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxG.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("G")
        Else
            CtlAgent.speakAgent("g")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxH.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("H")
        Else
            CtlAgent.speakAgent("h")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxI.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("I")
        Else
            CtlAgent.speakAgent("i")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxJ.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("J")
        Else
            CtlAgent.speakAgent("j")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxK.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("K")
        Else
            CtlAgent.speakAgent("k")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxL.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("L")
        Else
            CtlAgent.speakAgent("l")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxM.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("M")
        Else
            CtlAgent.speakAgent("m")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxN.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("N")
        Else
            CtlAgent.speakAgent("n")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxO.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("O")
        Else
            CtlAgent.speakAgent("o")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxP.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("P")
        Else
            CtlAgent.speakAgent("p")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxQ.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("Q")
        Else
            CtlAgent.speakAgent("q")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxR.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("R")
        Else
            CtlAgent.speakAgent("r")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxS.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("S")
        Else
            CtlAgent.speakAgent("s")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxT.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("T")
        Else
            CtlAgent.speakAgent("t")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxU.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("U")
        Else
            CtlAgent.speakAgent("u")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxV.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("V")
        Else
            CtlAgent.speakAgent("v")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxW.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("W")
        Else
            CtlAgent.speakAgent("w")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxX.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("X")
        Else
            CtlAgent.speakAgent("x")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxY.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("Y")
        Else
            CtlAgent.speakAgent("y")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub PictureBoxZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxZ.Click
        If UpperFlg = True Then
            CtlAgent.speakAgent("Z")
        Else
            CtlAgent.speakAgent("z")
        End If
        System.Threading.Thread.Sleep(1000)
    End Sub
#End Region

#Region " User Defined "
    ''' <summary>
    ''' Reads the saved agent name and cursor file from two cookie files under System Files.
    ''' OpenOrCreate means a missing file is created empty instead of failing. ReadLine on an empty
    ''' file returns Nothing, and that case is covered separately for the agent and for the cursor.
    ''' </summary>
    Private Sub Init()
        'Node with Cookie
        Dim MSCookieNode As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim MSCookiefile As New System.IO.StreamReader(MSCookieNode)
        Dim CursorCookieNode As New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim CursorCookiefile As New System.IO.StreamReader(CursorCookieNode)
        'Load Agent
        Try
            Dim Dtemp As String
            MSCookiefile.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            ' Only the first line is used. Any later lines in the file are ignored.
            Dtemp = MSCookiefile.ReadLine
            MSCookieNode.Close()
            MSCookiefile.Close()
            ' The value read, or its replacement, is what loadAgent, playAgent and UnloadAgent
            ' will use for the rest of the form's life.
            TempMSagent = Dtemp
            ' Covers a newly created or empty cookie file. For example, on a first run
            ' AgentCookie.dat does not exist, it is created with no content, ReadLine gives
            ' Nothing, and "Merlin" is loaded.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Reached only if reading the agent cookie throws. The Load handler still goes on
            ' after Init returns.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        'Load Cursor
        Try
            Dim Ctemp As String
            CursorCookiefile.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            ' The whole first line is taken as a file name inside MyCursors. If the file is empty,
            ' VB joins Nothing as an empty string, so the path is the MyCursors folder itself.
            Ctemp = CursorCookiefile.ReadLine
            ' A missing, empty or unreadable cursor file makes this constructor throw. The Catch
            ' below then gives the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & Ctemp)
            CursorCookieNode.Close()
            CursorCookiefile.Close()
        Catch ex As Exception
            ' Any failure while setting up the saved cursor falls back to the standard arrow
            ' instead of stopping Load.
            Me.Cursor = Cursors.Default
            CursorCookieNode.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Lets the child pick a cursor from the MyCursors dialog. Cancel, or an empty choice, keeps
    ''' the current cursor unchanged. This method only sets the cursor of this form.
    ''' </summary>
    Private Sub GetNewCursor()
        Dim CFrm As New MyCursors
        Dim result As DialogResult
        CtlAgent.speakAgent("Let me get you cursors")
        ' The pause comes before ShowDialog, so the spoken line starts before the modal dialog
        ' takes over the screen.
        System.Threading.Thread.Sleep(2000)
        result = CFrm.ShowDialog()
        ' An empty Then branch is used so that only a result other than Cancel reaches the code
        ' that applies the choice.
        If result = DialogResult.Cancel Then
        Else
            TempCursor = CFrm.NewCursor
            ' VB treats Nothing and "" as equal in string comparison, so this test skips both a
            ' null and an empty selection.
            If TempCursor <> Nothing Then
                ' The new cursor file must exist in MyCursors. No Try surrounds this line, so a
                ' bad file throws out of the click handler.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
    ''' <summary>
    ''' Lets the child swap the animated character. The old character is unloaded before TempMSagent
    ''' is overwritten. If the assignment came first, UnloadAgent would be given the new name and
    ''' the old character would stay loaded.
    ''' </summary>
    Private Sub GetNewAgent()
        Dim AFrm As New MSagents
        Dim result As DialogResult
        CtlAgent.speakAgent("Let me get you animation characters")
        ' The pause puts the spoken line ahead of the modal character dialog.
        System.Threading.Thread.Sleep(2000)
        result = AFrm.ShowDialog()
        If result = DialogResult.Cancel Then

        Else
            ' Skips both Nothing and "", as string comparison in VB treats them as equal. In that
            ' case the current character stays loaded and TempMSagent is unchanged.
            If AFrm.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = AFrm.MSagent
                ' From here on, every agent call, including the one in FormClosed, uses the newly
                ' chosen character.
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you alphabets")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
#End Region

#Region " Toolstrip and Menustrip  "

#Region " Cursors  "
    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As   _
        System.EventArgs) Handles ToolStripButton2.Click
        GetNewCursor()
    End Sub
#End Region

#Region " Animation Characters "
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As   _
        System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub
    Private Sub AnimatedCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimatedCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub
#End Region

#Region " Sound Files "
    ''' <summary>
    ''' Plays or stops background music, and the menu caption is the state. "Play Music - On" means
    ''' nothing is playing and a click opens the file dialog. "Play Music - Off" means music is
    ''' playing and a click stops it. The caption is compared as an exact string, so changing that
    ''' text in the designer breaks the toggle. ToolStripButton1 and AxMMControl1_Done read and
    ''' write the same caption.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim SFrm As New GetSoundFiles
        Dim result As DialogResult, SoundFileToPlay As String
        If Me.mPlay.Text = "Play Music - On" Then
            result = SFrm.ShowDialog
            If result = DialogResult.Cancel Then
            Else
                SoundFileToPlay = SFrm.NewFileName
                If SoundFileToPlay = Nothing Then
                Else
                    ' FileName must be set before Open, and Open must come before Play. The MCI
                    ' control acts on each Command as soon as it is assigned.
                    AxMMControl1.FileName = SoundFileToPlay
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    ' The caption changes only after Play has been issued. Cancel, or an empty
                    ' file name, leaves the state as "On".
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            ' Stop is issued before Close, which releases the device so the next Open can start
            ' cleanly with another file.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If

    End Sub

    ''' <summary>
    ''' Resets the caption when the control reports a notify code of 1. The next click then opens
    ''' the file dialog again instead of sending stop and close. Other notify codes leave the
    ''' caption unchanged.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    ''' <summary>
    ''' Same logic as mPlay_Click, working on the same caption-based state. A change to one handler
    ''' has to be made in the other, or the toolbar button and the menu item will behave
    ''' differently.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As   _
        System.EventArgs) Handles ToolStripButton1.Click
        Dim SFrm As New GetSoundFiles
        Dim result As DialogResult, SoundFileToPlay As String
        If Me.mPlay.Text = "Play Music - On" Then
            result = SFrm.ShowDialog
            If result = DialogResult.Cancel Then
            Else
                SoundFileToPlay = SFrm.NewFileName
                If SoundFileToPlay = Nothing Then
                Else
                    AxMMControl1.FileName = SoundFileToPlay
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub
#End Region

#Region " Help "
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As   _
        System.EventArgs) Handles ToolStripButton5.Click
        ' Opens the help file from the startup folder. The menu handler below opens the same file,
        ' so both must be changed together if the file moves.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
#End Region

#Region " Start again "
    ''' <summary>
    ''' Returns to the same starting point as Load, style 15 with lower case speech. Unlike Load, it
    ''' does not greet and does not reread the cookie files. NumofSeq is reset too, so wrapping
    ''' works as it does after Load.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As   _
        System.EventArgs) Handles ToolStripButton6.Click
        ColorSeq = 15
        NumofSeq = 15
        GetNewAlphabets()
    End Sub
#End Region
#End Region


End Class
