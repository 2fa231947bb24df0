' Supplies one module-level list of Windows Management Instrumentation class names covering
' processors, storage, buses, memory, ports, power, display and cooling hardware, visible
' throughout the assembly.
Imports System.Management

Module MyModules
    ''' <summary>
    ''' The 56 names, indexed 0 to 55, are grouped by hardware kind in the order written. The array
    ''' is filled when the module is first used. Its elements can be changed, and because it is
    ''' Friend, any code in the assembly can alter or reassign it.
    ''' </summary>
    Friend DevicesArr() As String = New String() {"Win32_Processor", "Win32_Keyboard", "Win32_PointingDevice", _
        "Win32_CDROMDrive", "Win32_DiskDrive", "Win32_FloppyDrive", "Win32_TapeDrive", "Win32_1394Controller", _
        "Win32_BaseBoard", "Win32_MotherboardDevice", "Win32_BIOS", "Win32_Bus", "Win32_CacheMemory", "Win32_FloppyController", "Win32_IDEController", "Win32_InfraredDevice", "Win32_IRQResource", _
        "Win32_MemoryArray", "Win32_MemoryDevice", "Win32_OnBoardDevice", "Win32_ParallelPort", "Win32_PCMCIAController", "Win32_PhysicalMemory", "Win32_PhysicalMemoryArray", _
        "Win32_PNPEntity", "Win32_PortConnector", "Win32_PortResource", "Win32_SCSIController", _
        "Win32_SerialPort", "Win32_SerialPortConfiguration", "Win32_SMBIOSMemory", "Win32_SoundDevice", _
        "Win32_SystemEnclosure", "Win32_SystemMemoryResource", "Win32_SystemSlot", "Win32_USBController", _
        "Win32_USBHub", "Win32_NetworkAdapter", "Win32_AssociatedBattery", "Win32_Battery", "Win32_CurrentProbe", "Win32_PortableBattery", "Win32_UninterruptiblePowerSupply", "Win32_VoltageProbe", _
        "Win32_Printer", "Win32_POTSModem", "Win32_POTSModemToSerialPort", "Win32_DesktopMonitor", "Win32_DisplayConfiguration", _
        "Win32_DisplayControllerConfiguration", "Win32_VideoConfiguration", "Win32_VideoController", _
        "Win32_Fan", "Win32_HeatPipe", "Win32_Refrigeration", "Win32_TemperatureProbe"}

End Module
