Public Class VendingMachine

    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent As String, TempCursor As String
    ' The items on sale and their prices, in the same order
    Dim Items() As String = {"Chocolate", "Biscuits", "Juice", "Ice Cream", "Cake"}
    Dim Prices() As Integer = {5, 8, 12, 15, 20}
    ' The money the child has put in so far
    Dim Money As Integer

    Private Sub VendingMachine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Pick an item, put in the coins and click on buy")
        Threading.Thread.Sleep(5000)
        For i As Integer = 0 To Items.Length - 1
            ListBoxItems.Items.Add(Items(i) & " - " & Prices(i))
        Next
    End Sub

    Private Sub VendingMachine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
    End Sub

    'Every coin button adds its value to the money put in
    Private Sub Coin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCoin1.Click, BtnCoin2.Click, BtnCoin5.Click, BtnCoin10.Click
        Money = Money + CInt(sender.Text)
        LabelMoney.Text = "Money put in: " & Money
    End Sub

    Private Sub BtnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuy.Click
        Dim i As Integer = ListBoxItems.SelectedIndex
        If i < 0 Then
            LabelResult.Text = "Pick an item first"
        ElseIf Money < Prices(i) Then
            ' The coins stay in, so more can be added
            LabelResult.Text = "Money is short, put in " & Prices(i) - Money & " more"
        Else
            LabelResult.Text = "Here is your " & Items(i) & ", your change is " & Money - Prices(i)
            CtlAgent.playAgent("Congratulate")
            Money = 0
            LabelMoney.Text = "Money put in: 0"
        End If
        CtlAgent.speakAgent(LabelResult.Text)
        Threading.Thread.Sleep(2000)
    End Sub

    'The agent and cursor last chosen, kept in their cookie files (read sharing them, as another
    'form may still hold one open)
    Private Sub Init()
        Dim sr As New IO.StreamReader(New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite))
        TempMSagent = sr.ReadLine()
        sr.Close()
        If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        sr = New IO.StreamReader(New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite))
        TempCursor = sr.ReadLine()
        sr.Close()
        Try
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        Dim GetMSagent As New MSagents
        If GetMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso GetMSagent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = GetMSagent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim ChangeAgentPlace As New MoveAgent
        If ChangeAgentPlace.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            CtlAgent.MoveAgent(ChangeAgentPlace.TempLocX, ChangeAgentPlace.TempLocY)
        End If
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        Dim GetCursor As New MyCursors
        If GetCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = GetCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetWav As New GetSoundFiles
        ' The menu text holds the player's state, as in the other activities.
        If mPlay.Text = "Play Music - On" Then
            If GetWav.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso GetWav.NewFileName <> Nothing Then
                AxMMControl1.FileName = GetWav.NewFileName
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then mPlay.Text = "Play Music - On"
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class
