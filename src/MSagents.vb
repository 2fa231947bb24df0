Imports System.IO

''' <summary>
''' Lists the characters in MSAgents (*.acs). OK returns the chosen one's bare name in MSagent
''' and, when "Did you like?" is checked, keeps it in AgentCookie.dat as the character every form
''' loads, the way MyCursors keeps the cursor in CursorCookie.dat.
''' </summary>
Public Class MSagents
    Public Property MSagent As String

    Private Sub MSagents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\logo.ico")
        For Each strAgent As String In Directory.GetFiles(Application.StartupPath + "\MSAgents", "*.acs")
            ListBox1.Items.Add(Path.GetFileNameWithoutExtension(strAgent))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MSagent = ListBox1.SelectedItem
        If CheckBox1.Checked AndAlso MSagent <> Nothing Then
            Try
                File.WriteAllText(Application.StartupPath + "\System Files\AgentCookie.dat", MSagent & vbCrLf)
            Catch ex As Exception
                MessageBox.Show("Error in update the setting", "Application Settings")
            End Try
        End If
    End Sub
End Class
