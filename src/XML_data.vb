' Keeps three groups of parallel lists in module-level fields (dictionary entries, birthdays and
' address records) and loads or saves each group as an XML file in the System Files folder under
' the application's startup path. Each Write routine emits a List root holding one MyFile element
' per index, with one attribute per list. The matching Read routine walks every element and
' appends each known attribute's value to the list of the same name. A record is thus the k-th
' item of every list in its group, so the lists must stay equal in length.
Imports System.Xml

Module XML_data

    ''' <summary>
    ''' Word, Meaning and Picture are read and written together; item k of each makes one dictionary
    ''' entry.
    ''' </summary>
    Public Word As New ArrayList
    Public Meaning As New ArrayList
    Public Picture As New ArrayList

    Public BDName As New ArrayList
    Public BDDate As New ArrayList

    Public MyName As New ArrayList
    Public Place As New ArrayList
    Public Telephone As New ArrayList

    ''' <summary>
    ''' The parameters shadow the module fields of the same names, so the routine fills whichever
    ''' lists the caller passes.
    ''' </summary>
    Public Sub Read_XML(ByRef Word As ArrayList, ByRef Meaning As ArrayList, ByRef Picture As ArrayList)

        Dim reader As XmlReader = New XmlTextReader(Application.StartupPath + "\System Files\Dictionary.xml")
        ' Without a resolver the reader does not fetch external resources, such as a DTD, that the
        ' file refers to.
        CType(reader, XmlTextReader).XmlResolver = Nothing
        Try
            ' Clearing first makes a reload replace the lists; if reading fails partway, Finally
            ' still closes the file and the lists keep the items added so far.
            Word.Clear()
            Meaning.Clear()
            Picture.Clear()

            While reader.Read()
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        ' Every element with attributes is scanned, the List root included, and
                        ' unknown attribute names are ignored; an element lacking one attribute
                        ' leaves the lists uneven and pairs later items wrongly.
                        If reader.AttributeCount > 0 Then
                            While (reader.MoveToNextAttribute())
                                If reader.Name = "Word" Then
                                    Word.Add(reader.Value)
                                ElseIf reader.Name = "Meaning" Then
                                    Meaning.Add(reader.Value)
                                ElseIf reader.Name = "Picture" Then
                                    Picture.Add(reader.Value)
                                End If

                            End While
                        End If

                End Select
            End While

        Finally
            reader.Close()
        End Try

    End Sub


    Public Sub Write_XML(ByRef Word As ArrayList, ByRef Meaning As ArrayList, ByRef Picture As ArrayList)

        Dim unicode As System.Text.UnicodeEncoding = New System.Text.UnicodeEncoding

        ' Opening the writer on the path replaces any existing file; the Unicode encoding writes
        ' UTF-16, which WriteStartDocument declares.
        Dim writer As XmlTextWriter = New XmlTextWriter(Application.StartupPath + "\System Files\Dictionary.xml", unicode)

        writer.Formatting = Formatting.Indented

        writer.Indentation = 3

        writer.WriteStartDocument()

        writer.WriteStartElement("List")
        Dim k As Integer

        ' Word.Count drives the loop, so Meaning and Picture need at least as many items or
        ' indexing throws; with an empty Word the file holds only an empty List element.
        For k = 0 To Word.Count - 1

            writer.WriteStartElement("MyFile")
            writer.WriteAttributeString("Word", CStr(Word(k)))
            writer.WriteAttributeString("Meaning", CStr(Meaning(k)))
            writer.WriteAttributeString("Picture", CStr(Picture(k)))

            writer.WriteEndElement()
        Next


        writer.WriteEndElement()

        ' Close ends open elements and flushes the output; until it runs the file may be
        ' incomplete.
        writer.Close()

    End Sub


    ''' <summary>
    ''' Same scan as Read_XML, for Birthdays.xml; dates stay the strings stored in the file and are
    ''' not parsed.
    ''' </summary>
    Public Sub Read_Birthday(ByRef BDName As ArrayList, ByRef BDDate As ArrayList)

        Dim reader As XmlReader = New XmlTextReader(Application.StartupPath + "\System Files\Birthdays.xml")
        CType(reader, XmlTextReader).XmlResolver = Nothing
        Try
            BDName.Clear()
            BDDate.Clear()

            While reader.Read()
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        If reader.AttributeCount > 0 Then
                            While (reader.MoveToNextAttribute())
                                If reader.Name = "BDName" Then
                                    BDName.Add(reader.Value)
                                ElseIf reader.Name = "BDDate" Then
                                    BDDate.Add(reader.Value)
                                End If

                            End While
                        End If

                End Select
            End While

        Finally
            reader.Close()
        End Try

    End Sub
    Public Sub Write_Birthday(ByRef BDName As ArrayList, ByRef BDDate As ArrayList)

        Dim unicode As System.Text.UnicodeEncoding = New System.Text.UnicodeEncoding

        Dim writer As XmlTextWriter = New XmlTextWriter(Application.StartupPath + "\System Files\Birthdays.xml", unicode)

        writer.Formatting = Formatting.Indented

        writer.Indentation = 3

        writer.WriteStartDocument()

        writer.WriteStartElement("List")
        Dim k As Integer


        ' BDDate must hold at least as many items as BDName, since only BDName.Count bounds the
        ' loop.
        For k = 0 To BDName.Count - 1

            writer.WriteStartElement("MyFile")
            writer.WriteAttributeString("BDName", CStr(BDName(k)))
            writer.WriteAttributeString("BDDate", CStr(BDDate(k)))

            writer.WriteEndElement()

        Next

        writer.WriteEndElement()

        writer.Close()

    End Sub

    Public Sub Read_Address(ByRef MyName As ArrayList, ByRef Place As ArrayList, ByRef Telephone As ArrayList)

        Dim reader As XmlReader = New XmlTextReader(Application.StartupPath + "\System Files\MyAddress.xml")
        CType(reader, XmlTextReader).XmlResolver = Nothing
        Try
            MyName.Clear()
            Place.Clear()
            Telephone.Clear()

            While reader.Read()
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        If reader.AttributeCount > 0 Then
                            While (reader.MoveToNextAttribute())
                                If reader.Name = "MyName" Then
                                    MyName.Add(reader.Value)
                                ElseIf reader.Name = "Place" Then
                                    Place.Add(reader.Value)
                                ElseIf reader.Name = "Telephone" Then
                                    Telephone.Add(reader.Value)
                                End If

                            End While
                        End If

                End Select
            End While

        Finally
            reader.Close()
        End Try

    End Sub
    ''' <summary>
    ''' One record written here as a MyFile element with MyName, Place and Telephone attributes
    ''' comes back from Read_Address as one item in each of the three lists.
    ''' </summary>
    Public Sub Write_Address(ByRef MyName As ArrayList, ByRef Place As ArrayList, ByRef Telephone As ArrayList)

        Dim unicode As System.Text.UnicodeEncoding = New System.Text.UnicodeEncoding

        Dim writer As XmlTextWriter = New XmlTextWriter(Application.StartupPath + "\System Files\MyAddress.xml", unicode)

        writer.Formatting = Formatting.Indented

        writer.Indentation = 3

        writer.WriteStartDocument()

        writer.WriteStartElement("List")
        Dim k As Integer

        For k = 0 To MyName.Count - 1

            writer.WriteStartElement("MyFile")
            writer.WriteAttributeString("MyName", CStr(MyName(k)))
            writer.WriteAttributeString("Place", CStr(Place(k)))
            writer.WriteAttributeString("Telephone", CStr(Telephone(k)))
            writer.WriteEndElement()
        Next

        writer.WriteEndElement()

        writer.Close()

    End Sub
End Module
