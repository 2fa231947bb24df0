Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user would: opens them, answers the message boxes they show
''' and reads what the stand-ins write to standard output.
''' </summary>
Public Module Ui
    ''' <summary>Runs the action and returns what it wrote to standard output.</summary>
    Public Function Output(ByVal action As Action) As String
        Dim saved = Console.Out
        Dim writer As New StringWriter
        Console.SetOut(writer)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return writer.ToString()
    End Function

    ''' <summary>Runs the action, closes each message box it shows, and returns their texts.</summary>
    Public Function Messages(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            texts.Add(CStr(field.GetValue(f)))
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Shows the form as the menus do, without waiting for it to close; Load runs.</summary>
    Public Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Calls a form's own (private) handler as its control's event would.</summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        Dim m As MethodInfo = Nothing
        Dim t = target.GetType()
        Do While m Is Nothing
            m = t.GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        Loop
        m.Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ''' <summary>A private field of a form.</summary>
    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(target)
    End Function

    Public ReadOnly Property StartupPath As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>
    ''' Runs the action and answers the first dialog of type T it shows (a ShowDialog inside a
    ''' handler) with answer, which fills the dialog in and clicks one of its buttons.
    ''' </summary>
    Public Sub Answer(Of T As Form)(ByVal action As Action, ByVal answer As Action(Of T))
        Dim answerer As New Timer With {.Interval = 50}
        AddHandler answerer.Tick, Sub()
                                      Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                      If dialog IsNot Nothing Then
                                          answerer.Stop()
                                          answer(dialog)
                                      End If
                                  End Sub
        answerer.Start()
        Try
            action()
        Finally
            answerer.Stop()
            answerer.Dispose()
        End Try
    End Sub

    ''' <summary>Runs the action, choosing the given file in each file dialog it opens.</summary>
    Public Sub Picking(ByVal file As String, ByVal action As Action)
        Dim picker As New Timer With {.Interval = 50}
        Dim seen = 0
        AddHandler picker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                                        Dim dialog = If(owner Is Nothing, Nothing, TryCast(owner.GetValue(f), FileDialog))
                                        If dialog Is Nothing OrElse Not f.Visible Then Continue For
                                        ' Mono's dialog makes the folder's thumbnails on a thread of its own, and closing
                                        ' it meanwhile deadlocks; so it is answered after half a second open.
                                        seen += 1
                                        If seen < 10 Then Continue For
                                        Dim part = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                                        CType(part("fileNameComboBox"), ComboBox).Text = file
                                        CType(part("openSaveButton"), Button).PerformClick()
                                    Next
                                End Sub
        picker.Start()
        Try
            action()
        Finally
            picker.Stop()
            picker.Dispose()
        End Try
    End Sub
End Module
