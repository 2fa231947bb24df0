''' <summary>
''' Runs a pretend vending machine with the shared agent: the list shows each item with its price,
''' the coin buttons add to Money, and Buy compares Money with the selected item's price. Money is
''' the only running state, and it goes back to 0 only after a purchase. Init runs before loadAgent
''' so that TempMSagent has been read from the cookie file first.
''' </summary>
Public Class VendingMachine

    ' The items on sale and their prices, in the same order
    Dim Items() As String = {"Chocolate", "Biscuits", "Juice", "Ice Cream", "Cake"}
    ''' <summary>
    ''' The list index the user selects indexes both Items and Prices, so the two arrays must keep
    ''' the same length and order.
    ''' </summary>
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
        ' The coin's value is parsed from the button's own text, so each coin button's text must
        ' be a whole number.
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
            ' For example, Juice at 12 with 15 put in gives change of 3.
            LabelResult.Text = "Here is your " & Items(i) & ", your change is " & Money - Prices(i)
            CtlAgent.playAgent("Congratulate")
            Money = 0
            LabelMoney.Text = "Money put in: 0"
        End If
        CtlAgent.speakAgent(LabelResult.Text)
        Threading.Thread.Sleep(2000)
    End Sub
End Class
