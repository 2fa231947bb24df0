' Lists the computer's hardware in a tree by querying WMI, then shows the properties of the device
' picked in that tree. At load, two list columns are set up and the tree is filled: the computer's
' caption is the root, each class in DevicesArr is a child, and each instance's Caption sits under
' its class. Selecting an instance node runs its class query again and fills the list with the
' properties of the instance whose Caption matches.
Imports System
Imports System.Windows.Forms
Imports System.Management
Public Class HardwareInfo

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Both updates are closed in Finally, so the controls repaint even after the early Exit
        ' Sub or a failed query.
        trvDevices.BeginUpdate()
        lsvProperties.BeginUpdate()
        Dim RootNode As TreeNode
        
        Try
            Me.Cursor = Cursors.WaitCursor
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            trvDevices.Nodes.Clear()
            Dim objWMI As ManagementObject
            Using objSearch As New ManagementObjectSearcher("Select * From Win32_ComputerSystem")
                Using objResults As ManagementObjectCollection = objSearch.Get
                    For Each objWMI In objResults
                        ' If several systems are returned, the last one becomes the root.
                        RootNode = trvDevices.Nodes.Add(objWMI.Item("Caption").ToString)
                    Next
                End Using
            End Using
            ' Exit Sub inside Try still runs Finally, which re-enables the group boxes and
            ' restores the cursor.
            If RootNode Is Nothing Then Exit Sub

            pBar.Value = 0
            pBar.Maximum = DevicesArr.Length
            pBar.Visible = True
            For i As Integer = 0 To DevicesArr.Length - 1
                ' The bar is advanced before each query, so it reaches Maximum on the last class.
                pBar.Value += 1
                Try
                    ' The label drops the prefix, so "Win32_Processor" shows as "Processor";
                    ' AfterSelect adds "Win32_" back to build its query.
                    Dim Node As TreeNode = RootNode.Nodes.Add(DevicesArr(i).Replace("Win32_", ""))
                    Using objSearch As New ManagementObjectSearcher("Select * from " & DevicesArr(i))
                        Using objResults As ManagementObjectCollection = objSearch.Get
                            For Each objWMI In objResults
                                Node.Nodes.Add(objWMI.Item("Caption").ToString)
                            Next
                        End Using
                    End Using

                Catch ere As ManagementException
                    ' A class whose query fails keeps its empty node, and the loop moves on.
                    Continue For
                Finally

                End Try
            Next
            pBar.Visible = False

        Catch mex As ManagementException
            Exit Sub
        Finally
            If RootNode IsNot Nothing Then RootNode.Expand()
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            trvDevices.EndUpdate()
            lsvProperties.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub trvDevices_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvDevices.AfterSelect
        lsvProperties.BeginUpdate()
        Dim Path As String = e.Node.FullPath
        ' A path such as "PC\Processor\CPU0" splits into three parts; root and class nodes give
        ' fewer, so the list is left unchanged.
        Dim sp() As String = Path.Split(CType("\", Char))
        Dim item As System.Windows.Forms.ListViewItem
        If sp.Length = 3 Then
            lsvProperties.Items.Clear()
            Dim objWMI As ManagementObject
            Using objSearch As New ManagementObjectSearcher("Select * From Win32_" & sp(1))
                Using objResults As ManagementObjectCollection = objSearch.Get
                    For Each objWMI In objResults
                        ' Every instance sharing this Caption appends its properties to the same
                        ' list.
                        If objWMI.Item("Caption").ToString = sp(2) Then
                            Dim oProperty As PropertyData
                            For Each oProperty In objWMI.Properties
                                item = lsvProperties.Items.Add(oProperty.Name.ToString)
                                If Not IsNothing(oProperty.Value) Then
                                    item.SubItems.Add(oProperty.Value.ToString)
                                Else
                                    ' An empty cell keeps the Value column aligned for properties
                                    ' with no value.
                                    item.SubItems.Add("")
                                End If
                            Next
                        End If
                    Next
                End Using
            End Using
        End If
        lsvProperties.EndUpdate()
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lsvProperties.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The halved width is rounded to an Integer, so a 401-pixel list gives two 200-pixel
        ' columns.
        Dim c As Integer = lsvProperties.Width / 2
        lsvProperties.Columns.Add("Property", c)
        lsvProperties.Columns.Add("Value", c)
        lsvProperties.View = View.Details
        lsvProperties.GridLines = True
        ' Calling the click handler here fills the tree at startup without a click.
        Button1_Click(sender, e)
    End Sub
End Class
