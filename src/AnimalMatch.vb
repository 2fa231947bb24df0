Public Class AnimalMatch

    ' The animal pictures shipped with the sounds; each file is named after its animal
    Dim Animals() As String
    Dim AnimalName As String
    Dim RndGenerator As New Random

    Private Sub AnimalMatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Click on the name of the animal")
        Threading.Thread.Sleep(5000)
        ' Path.Combine gives the picture loader a path of this system's own form
        Animals = IO.Directory.GetFiles(IO.Path.Combine(Application.StartupPath, "Sounds", "Animals"), "*.jpg")
        NextAnimal()
    End Sub

    Private Sub AnimalMatch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
    End Sub

    'Shows a random animal, and its name with two other names on the buttons in a random order
    Private Sub NextAnimal()
        Dim Pick As String = Animals(RndGenerator.Next(Animals.Length))
        Dim Names As New List(Of String)
        AnimalName = IO.Path.GetFileNameWithoutExtension(Pick)
        PictureBox1.Image = Image.FromFile(Pick)
        Names.Add(AnimalName)
        Do While Names.Count < 3
            Dim Other As String = IO.Path.GetFileNameWithoutExtension(Animals(RndGenerator.Next(Animals.Length)))
            If Not Names.Contains(Other) Then Names.Insert(RndGenerator.Next(Names.Count + 1), Other)
        Loop
        Button1.Text = Names(0)
        Button2.Text = Names(1)
        Button3.Text = Names(2)
    End Sub

    Private Sub Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        If sender.Text = AnimalName Then
            CtlAgent.playAgent("Congratulate")
            CtlAgent.speakAgent("Very good, it is a " & AnimalName)
        Else
            CtlAgent.playAgent("Confused")
            CtlAgent.speakAgent("Wrong answer, it is a " & AnimalName)
        End If
        Threading.Thread.Sleep(2000)
        NextAnimal()
    End Sub
End Class
