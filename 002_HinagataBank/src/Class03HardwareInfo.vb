' Reads identifying values of the local machine through WMI: the base board serial, the processor
' ID, the OS serial, the C: volume serial, the BIOS serial and the MAC address of an IP-enabled
' adapter. Each public function opens its own WMI connection or query, so there is no shared state
' and the functions can be called in any order. Every function catches all exceptions and returns
' "" instead, so a failed lookup and an empty value look the same to the caller.
Imports System
Imports System.Management

Public Class Class03HardwareInfo


    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: GetBoadSerial
    ''' 
    ''' ボードシリアル番号取得
    ''' 
    ''' <returns>
    ''' ボードシリアル番号<para></para>
    ''' </returns>
    ''' 
    Public Function GetBoadSerial()
        Try

            ' ボードシリアル番号
            Dim boadSerial As String = ""

            Dim strComputer As String
            Dim objWMIService
            Dim objItems

            Dim objItem

            strComputer = "."
            ' The moniker "winmgmts:\\." binds late to the WMI service on the local computer in
            ' its default namespace, and the members called on it are resolved at run time.
            objWMIService = GetObject("winmgmts:\\" & strComputer)
            objItems = objWMIService.InstancesOf("Win32_BaseBoard")
            objItem = objWMIService.Get()

            ' Each pass overwrites the result, so with several base boards the last one enumerated
            ' wins; with none, the initial "" is returned.
            For Each objItem In objItems
                boadSerial = objItem.SerialNumber
            Next

            Return boadSerial

        Catch ex As Exception
            ' Any COM or WMI failure ends here, so the caller cannot tell an error from a blank
            ' serial.
            Return ""
        End Try

    End Function


    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: GetProcessorID
    ''' 
    ''' プロセッサＩＤ取得
    ''' 
    ''' <returns>
    ''' プロセッサＩＤ<para></para>
    ''' </returns>
    ''' 
    Public Function GetProcessorID() As String
        Try

            ' プロセッサＩＤ
            Dim processorid As String = ""

            Dim strComputer As String
            Dim objWMIService
            Dim objItems

            Dim objItem

            strComputer = "."
            objWMIService = GetObject("winmgmts:\\" & strComputer)
            objItems = objWMIService.InstancesOf("Win32_Processor")
            objItem = objWMIService.Get()

            ' As with the board serial, the last processor enumerated supplies the ID, e.g. on a
            ' two-socket machine the second socket's value is returned.
            For Each objItem In objItems
                processorid = objItem.ProcessorId
            Next

            Return processorid

        Catch ex As Exception
            Return ""
        End Try

    End Function


    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: GetOSSerial
    ''' 
    ''' OSシリアル番号取得
    ''' 
    ''' <returns>
    ''' OSシリアル番号<para></para>
    ''' </returns>
    ''' 
    Public Function GetOSSerial()
        Try

            ' OSシリアル番号
            Dim osSerial As String = ""

            Dim strComputer As String
            Dim objWMIService
            Dim objItems

            Dim objItem

            strComputer = "."
            objWMIService = GetObject("winmgmts:\\" & strComputer)
            objItems = objWMIService.InstancesOf("Win32_OperatingSystem")
            objItem = objWMIService.Get()

            For Each objItem In objItems
                osSerial = objItem.SerialNumber
            Next

            Return osSerial

        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: GetVolumeSerialNumber
    ''' 
    ''' ボリュームシリアル番号取得
    ''' 
    ''' <returns>
    ''' ボリュームシリアル番号<para></para>
    ''' </returns>
    ''' 
    Public Function GetVolumeSerialNumber() As String
        Try

            Dim dll As Management.ManagementObject
            Dim vsn As String
            Dim prop As PropertyData

            ' The object path selects the one Win32_LogicalDisk instance whose key DeviceID equals
            ' "C:", so only the C drive is read.
            dll = New ManagementObject("Win32_LogicalDisk.DeviceID=""" & "C:" & """")

            'Enumerate the Dictionary and read every key and value
            For Each prop In dll.Properties
                ' Properties are matched by name, and the first match returns straight away.
                If prop.Name = "VolumeSerialNumber" Then
                    ' If the property value is Nothing, ToString throws and the Catch turns that
                    ' into "".
                    vsn = prop.Value.ToString

                    Return vsn
                End If
            Next

        Catch ex As Exception
            Return ""
        End Try

        ' Reached only when the instance has no property named VolumeSerialNumber.
        Return ""

    End Function


    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: GetBIOSSerialNumber
    ''' 
    ''' BIOSシリアル番号取得
    ''' 
    ''' <returns>
    ''' BIOSシリアル番号<para></para>
    ''' </returns>
    ''' 
    Public Function GetBIOSSerialNumber() As String
        Try

            ' BIOSシリアル番号
            Dim GetBiosSerial As String = ""

            Dim objItem
            Dim objItems

            GetBiosSerial = ""
            Dim strComputer As String
            Dim objWMIService
            strComputer = "."
            ' Unlike the other lookups, this moniker names the root\cimv2 namespace and the
            ' impersonate level explicitly.
            objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
            objItems = objWMIService.ExecQuery("Select * from Win32_BIOS")

            For Each objItem In objItems
                GetBiosSerial = objItem.SerialNumber
                ' Exit For keeps the first BIOS instance, whereas the board, processor and OS
                ' lookups keep the last.
                Exit For

            Next

            Return GetBiosSerial

        Catch ex As Exception
            Return ""
        End Try

        Return ""

    End Function


    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: GetMACAddress
    ''' 
    ''' MACアドレス取得
    ''' 
    ''' <returns>
    ''' MACアドレス<para></para>
    ''' </returns>
    ''' 
    Public Function GetMACAddress() As String

        Try

            Dim moReturn As Management.ManagementObjectCollection
            Dim moSearch As Management.ManagementObjectSearcher
            Dim mo As Management.ManagementObject

            'WMIから取得するSQL文
            moSearch = New Management.ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration WHERE MACAddress is not null")

            'SQL文を発行し、該当するオブジェクトのコレクションを取得
            moReturn = moSearch.Get()

            'コレクションの各オブジェクトをチェック
            For Each mo In moReturn

                ' Among the remaining adapters, the first one in WMI enumeration order with
                ' IPEnabled true is returned; a null IPEnabled makes CBool throw, which yields "".
                If CBool(mo("IPEnabled")) Then
                    'MACアドレスを返す
                    Return CStr(mo("MacAddress"))

                End If
            Next

        Catch ex As Exception
            Return ""

        End Try

        ' Returned when no adapter reports IPEnabled true.
        Return ""

    End Function

End Class
