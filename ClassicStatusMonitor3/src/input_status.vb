Imports System
Imports System.Net.Sockets
Imports Modbus.Device

Module input_status

    Private tcpClient As TcpClient
    Private master As ModbusIpMaster
    Sub main()
        ' Setup IP address for Modbus-Server
        Dim ip As String = "127.0.0.1"
        Dim port As Integer = 504
        'Setup IDW (id of Slave) for Modbus-TCP
        Dim slaveId As Byte = 1

        ' Setup Modbus-TCP
        tcpClient = New TcpClient(ip, port)
        ' The TcpClient constructor connects at once, so an unreachable server throws here, before
        ' the Try.
        master = ModbusIpMaster.CreateIp(tcpClient)

        'Set start address of the inputs to read
        Dim startAddress As UShort = 1 * &H10
        'Set number of inputs to read
        Dim numInputs As UShort = 8

        'Sets the access timeout in milliseconds.
        master.Transport.ReadTimeout = 1000

        ' A start of 1 * &H10 = 16 with a count of 8 reads inputs 16 to 23.
        Try
            'Reads [numInputs] discrete inputs from master starting at [startAddress]
            Dim discreteInputs As Boolean() = master.ReadInputs(slaveId, startAddress, numInputs)


            ' write result to console...
            Dim i As Integer
            For i = 0 To discreteInputs.Length - 1
                Console.WriteLine(String.Format("DI[{0}] = {1}", i, discreteInputs(i)))
            Next i
        Catch ex As Exception

            Console.WriteLine(ex.Message)
        End Try

        ' Reached after success or failure, so the console stays open either way.
        Console.WriteLine("Press enter to exit....")
        Console.ReadLine()
    End Sub

End Module
