' A contact editor form keeps a phone book in an Access database file stored in the deployment
' data directory. ReloadImages reads the phonebook table, sorted by first name, into a DataSet and
' binds the list box to it. Selecting an entry copies that row's fields and picture into the
' editors and switches to Edit mode. Saving checks every field, then inserts or updates depending
' on SaveFlg and reloads the list, and delete removes the selected row by ID. A separate toolbar
' button plays a chosen sound file through a multimedia control.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Public Class PhoneBook

#Region " DataBase Connection "
    ''' <summary>
    ''' The path comes from the ClickOnce deployment data directory, so it can only be built when
    ''' the application runs as a network-deployed ClickOnce install.
    ''' </summary>
    Dim ConnString As String = "Provider=Microsoft.Jet.Oledb.4.0;Data Source=" & Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\Ostrich.mdb"
    ''' <summary>
    ''' One connection is shared by every handler. Each write opens it just before its single
    ''' command and closes it in a Finally, while the adapter fill opens and closes it on its own.
    ''' </summary>
    Dim CONNECTION As New OleDb.OleDbConnection(ConnString)
    ''' <summary>
    ''' This is replaced on each reload. Handlers index its first table by ListBox1.SelectedIndex,
    ''' which only lines up because the list is bound to that same table in the same order.
    ''' </summary>
    Dim DS As DataSet
#End Region

    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent As String
    Dim TempCursor As String
    ''' <summary>
    ''' This holds "Add" or "Edit", and the save handler uses it to choose between INSERT and
    ''' UPDATE.
    ''' </summary>
    Dim SaveFlg As String

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        OpenFileDialog1.Filter = "All Image Files|*.bmp;*.gif;*.jpg;*.ico;*.emf;*.wmf;*.png"
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub PhoneBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ReloadImages()
        ' The empty case is tested after binding. A table with rows starts in Edit mode, and an
        ' empty one starts in Add mode.
        If (ListBox1.Items.Count = 0) Then
            SaveFlg = "Add"
        Else
            SaveFlg = "Edit"
        End If
        ToolStripStatusLabel2.Text = SaveFlg + " Mode"
    End Sub

    Private Sub ReloadImages()
        Try
            Dim DA As New OleDbDataAdapter
            Dim CMD As New OleDbCommand("SELECT * FROM phonebook ORDER BY firstname", CONNECTION)
            DA = New OleDb.OleDbDataAdapter(CMD)
            DS = New DataSet
            DA.Fill(DS)
            ListBox1.DisplayMember = "firstname"
            ListBox1.ValueMember = "ID"
            ' DisplayMember and ValueMember are set before DataSource, so the list shows first
            ' names as soon as it is bound.
            ListBox1.DataSource = DS.Tables(0)
        Catch ex As Exception
            ' On failure the message is shown and DS may already point at a new, empty DataSet.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The button is checked while a song plays, and the next click stops it.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim GetSoundFiles As New GetSoundFiles

        If Not ToolStripButton3.Checked Then
            If GetSoundFiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim NewFile As String = GetSoundFiles.NewFileName
                ' In Visual Basic a string compared with Nothing acts like an empty string, so
                ' both an empty name and a null name skip playback.
                If NewFile <> Nothing Then
                    AxMMControl1.FileName = NewFile
                    ' The device must be opened on the file before Play is issued.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    ToolStripButton3.Checked = True
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            ' Stop is issued before Close, which releases the device so the next click can open a
            ' different file.
            AxMMControl1.Command = "Close"
            ToolStripButton3.Checked = False
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The list selection is left as it is, but Add mode makes the next save insert a new row
        ' rather than update the selected one.
        SaveFlg = "Add"
        ToolStripStatusLabel2.Text = SaveFlg + " Mode"
        txtFname.Text = Nothing
        txtLname.Text = Nothing
        txtPhone.Text = Nothing
        txtmailid.Text = Nothing
        txtbd.Text = Nothing
        txtaddressbook.Text = Nothing
        PictureBox1.Image = Nothing
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex > -1 Then
            ' The row is read by list position, so the picture bytes and text fields come from the
            ' same DataTable row the list shows. The bytes are decoded through a memory stream
            ' into the picture box.
            Dim MyPictureAsArray() As Byte = DS.Tables(0).Rows(ListBox1.SelectedIndex)("Picture")
            Dim MyMemoryStream As New MemoryStream(MyPictureAsArray)
            With PictureBox1
                .Image = Image.FromStream(MyMemoryStream)
            End With
            txtFname.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("firstname")
            txtLname.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("lastname")
            txtPhone.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("phone")
            txtmailid.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("mailid")
            txtbd.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("birthday")
            txtaddressbook.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("address")
            SaveFlg = "Edit"
            ToolStripStatusLabel2.Text = SaveFlg + " Mode"
        End If
    End Sub

    ''' <summary>
    ''' Every blank check runs before returning. With first and last name both empty, the user sees
    ''' two message boxes and nothing is written.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim Flg As Boolean = False
        If txtFname.Text = Nothing Then
            MessageBox.Show("First Name is blank")
            Flg = True
        End If
        If txtLname.Text = Nothing Then
            MessageBox.Show("Last Name is blank")
            Flg = True
        End If
        If txtmailid.Text = Nothing Then
            MessageBox.Show("Mail id is blank")
            Flg = True
        End If
        If txtPhone.Text = Nothing Then
            MessageBox.Show("Phone Book is blank")
            Flg = True
        End If
        If txtbd.Text = Nothing Then
            MessageBox.Show("Birthday is blank")
            Flg = True
        End If
        If txtaddressbook.Text = Nothing Then
            MessageBox.Show("Address is blank")
            Flg = True
        End If
        If PictureBox1.Image Is Nothing Then
            MessageBox.Show("image is blank")
            Flg = True
        End If
        If Flg = True Then
            Exit Sub
        Else
            ' Edit mode with nothing selected has no row ID to update, so it falls back to an
            ' insert.
            If SaveFlg = "Edit" AndAlso ListBox1.SelectedIndex = -1 Then
                SaveFlg = "Add"
                ToolStripStatusLabel2.Text = SaveFlg + " Mode"
            End If
            If SaveFlg = "Add" Then
                Dim ImageVariable As Byte()
                Dim MyMemoryStream As New MemoryStream
                ' Saving in RawFormat keeps the image's own encoding, so a loaded PNG is stored as
                ' PNG bytes.
                PictureBox1.Image.Save(MyMemoryStream, PictureBox1.Image.RawFormat)
                ImageVariable = MyMemoryStream.ToArray()
                MyMemoryStream.Close()
                Dim strQuery As String = "INSERT INTO phonebook(firstname, lastname,phone,mailid,birthday,address,picture) VALUES(@firstname, @lastname,@phone,@mailid,@birthday,@address,@picture)"
                Dim CMD As New OleDb.OleDbCommand(strQuery, CONNECTION)
                ' OLE DB binds parameters by position, not by name. The order of these Add calls
                ' must match the order of the placeholders in the INSERT.
                With CMD.Parameters
                    .Add(New OleDb.OleDbParameter("@firstname", OleDbType.Variant, 250)).Value = txtFname.Text
                    .Add(New OleDb.OleDbParameter("@lastname", OleDbType.Variant, 250)).Value = txtLname.Text
                    .Add(New OleDb.OleDbParameter("@phone", OleDbType.Variant, 250)).Value = txtPhone.Text
                    .Add(New OleDb.OleDbParameter("@mailid", OleDbType.Variant, 250)).Value = txtmailid.Text
                    .Add(New OleDb.OleDbParameter("@birthday", OleDbType.Variant, 250)).Value = txtbd.Text
                    .Add(New OleDb.OleDbParameter("@address", OleDbType.Variant, 2000)).Value = txtaddressbook.Text
                    .Add(New OleDb.OleDbParameter("@Picture", SqlDbType.Image)).Value = ImageVariable
                End With
                ' The connection is opened outside the Try, so if Open fails the Finally does not
                ' run.
                CONNECTION.Open()
                Try
                    CMD.ExecuteNonQuery()
                    MessageBox.Show("Contact saved Into the DataBase", "Save Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    CONNECTION.Close()
                End Try
            End If
            If SaveFlg = "Edit" Then
                Dim NewImageVariable As Byte()

                Dim stream2 As New MemoryStream
                PictureBox1.Image.Save(stream2, PictureBox1.Image.RawFormat)
                NewImageVariable = stream2.ToArray()
                stream2.Close()

                ' The key is taken from the selected row before the update. The selection is known
                ' to exist because the check above switches to Add mode when it is missing.
                Dim EditID As Object = DS.Tables(0).Rows(ListBox1.SelectedIndex)("ID")

                Dim newstrQuery As String = "Update phonebook set firstname=@firstname, lastname=@lastname,phone=@phone,mailid=@maildid,birthday=@birthday,address=@address,picture=@picture WHERE ID=@ID"
                Dim newCMD As New OleDb.OleDbCommand(newstrQuery, CONNECTION)
                ' Binding is again by position, so the names here are labels only. ID must be
                ' added last because WHERE ID is the last placeholder.
                With newCMD.Parameters
                    .Add(New OleDb.OleDbParameter("@firstname", OleDbType.Variant, 250)).Value = txtFname.Text
                    .Add(New OleDb.OleDbParameter("@lastname", OleDbType.Variant, 250)).Value = txtLname.Text
                    .Add(New OleDb.OleDbParameter("@phone", OleDbType.Variant, 250)).Value = txtPhone.Text
                    .Add(New OleDb.OleDbParameter("@mailid", OleDbType.Variant, 250)).Value = txtmailid.Text
                    .Add(New OleDb.OleDbParameter("@birthday", OleDbType.Variant, 250)).Value = txtbd.Text
                    .Add(New OleDb.OleDbParameter("@address", OleDbType.Variant, 2000)).Value = txtaddressbook.Text
                    .Add(New OleDb.OleDbParameter("@Picture", SqlDbType.Image)).Value = NewImageVariable
                    .Add(New OleDb.OleDbParameter("@ID", SqlDbType.Int)).Value = EditID
                End With
                CONNECTION.Open()
                Try
                    newCMD.ExecuteNonQuery()
                    MessageBox.Show("Contact saved Into the DataBase", "Save Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    CONNECTION.Close()
                End Try
            End If
            ' The reload rebinds the list to a fresh DataSet, so a new or renamed contact appears
            ' in its first-name sort position.
            ReloadImages()
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Confirmation is asked before the selection is checked. Answering Yes with no selection
        ' does nothing.
        Dim Choice As MsgBoxResult = MsgBox("Are You Sure To Delete This ?", MsgBoxStyle.YesNo)
        If Choice = MsgBoxResult.Yes Then
            If ListBox1.SelectedIndex > -1 Then
                ' The ID comes from the DataSet row at the list position, the same mapping the
                ' editors use.
                Dim ID As Integer = CInt(DS.Tables(0).Rows(ListBox1.SelectedIndex)("ID"))
                Dim strQuery As String = "DELETE FROM phonebook WHERE ID=@ID"
                Dim CMD As New OleDb.OleDbCommand(strQuery, CONNECTION)
                With CMD.Parameters
                    ' This is the only placeholder, so its position matches WHERE ID.
                    .Add(New OleDb.OleDbParameter("@ID", SqlDbType.Int)).Value = ID
                End With
                CONNECTION.Open()
                Try
                    CMD.ExecuteNonQuery()
                    MessageBox.Show("Delete contact From the DataBase", "Delete Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    CONNECTION.Close()
                End Try
                ' The list is reloaded only after a delete, so DS and the list stay in step with
                ' the table.
                ReloadImages()
            End If
        End If
    End Sub

End Class
