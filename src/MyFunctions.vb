' Reads hardware identifiers from WMI on the local machine. The functions share no state.
' GenUserID sums the character codes of a disk serial, a network adapter MAC and the processor ID,
' then scales the sum into a numeric ID. No function declares a return type, so each returns
' Object.
Imports System.Management
Imports System.Object
Public Class MyFunctions
    Public Shared Function GetBIOSNumber()
        Dim objWMIService
        Dim objItems
        Dim objItem
        Dim strValue As String
        ' Binds late to the local machine's ("." ) root\cimv2 namespace through COM.
        objWMIService = GetObject("Winmgmts:\\" & "." & "\root\cimv2")
        objItems = objWMIService.ExecQuery("Select * from Win32_BIOS")
        ' Each BIOS item overwrites the value, so the last one is returned.
        For Each objItem In objItems
            If Err.Number = 0 Then
                strValue = objItem.SerialNumber
            End If
        Next
        Return strValue
    End Function
    ' This will return the Processor ID.
    Public Shared Function GetProcessorID()
        Dim strProcessorID As String
        Try
            Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_Processor")
            ' With several processors, the last one's ID wins. If the query raises a
            ' ManagementException, a message is shown and Nothing is returned.
            For Each queryObj As ManagementObject In searcher.Get()
                strProcessorID = queryObj("ProcessorId")
            Next
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " + err.Message)
        End Try
        Return strProcessorID

    End Function
    ' To generate a USERID based on the System parameters.
    Public Shared Function GenUserID()
        Dim strSerialHD As String
        Dim searcher1 As New ManagementObjectSearcher( _
            "SELECT * FROM Win32_PhysicalMedia")
        Dim queryCollection As ManagementObjectCollection = searcher1.Get()
        Dim mo As ManagementObject
        Dim strTemp As String
        For Each mo In queryCollection
            strTemp = mo("SerialNumber")
            ' Comparing a String with Nothing treats an empty string as unset. So this keeps the
            ' first non-empty serial.
            If strSerialHD = Nothing Then strSerialHD = strTemp

        Next
        ' The fallback gives the sum some input when no disk reports a serial.
        If strSerialHD = Nothing Then strSerialHD = "HARDDISK000001"
        Dim Count As Integer
        Dim myUserID As Long = 0
        Dim Ichar As Char
        ' Each character adds its code, so "AB" adds 65 + 66 = 131. The sum ignores order, so
        ' rearranged characters give the same ID.
        For Count = 0 To strSerialHD.Length - 1
            Ichar = strSerialHD.Chars(Count)
            myUserID += Asc(Ichar)
        Next
        Dim strMAC As String
        searcher1 = _
    New ManagementObjectSearcher("Select * From Win32_NetworkAdapter")
        queryCollection = searcher1.Get
        For Each mo In queryCollection
            ' Adapters without a MAC return Nothing, so the first one that reports a MAC is kept.
            If strMAC = Nothing Then strMAC = mo("MACAddress")
        Next
        If strMAC = Nothing Then strMAC = "MAC000001"
        For Count = 0 To strMAC.Length - 1
            Ichar = strMAC.Chars(Count)
            myUserID += Asc(Ichar)
        Next
        Dim strProcessorID As String
        Try
            Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_Processor")
            For Each queryObj As ManagementObject In searcher.Get()
                strProcessorID = queryObj("ProcessorId")
            Next
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " + err.Message)
        End Try

        For Count = 0 To strProcessorID.Length - 1
            Ichar = strProcessorID.Chars(Count)
            myUserID += Asc(Ichar)
        Next
        ' The multiplication is done in Long, so a sum of 1000 gives 98,576,457,000.
        myUserID = myUserID * 98576457
        Return myUserID
    End Function
End Class
