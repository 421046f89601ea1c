''' <summary>
''' Stand-in for the cartridge device, which cannot be had here. It opens the device end of the
''' serial line named on the command line and answers each command line with one reply line, as
''' the program's SerialPortMoudule reads it: "[name values]", the name without its "sb" prefix.
''' What a write stores is kept in memory and returned by the matching read.
''' </summary>
Module DeviceStandIn

    ''' <summary>
    ''' The device's memory, by the name of the command that reads it. The starting values let
    ''' every read pass on a fresh device.
    ''' </summary>
    Private ReadOnly Stored As New Dictionary(Of String, String) From {
        {"cartmanu", "jomt"}, {"ctmodel", "31"}, {"carttype", "1"}, {"cartsn", "2501110001"},
        {"ctabroad", "82"}, {"ctagency", "0"}, {"cartfreq", "6950"}, {"ctpower", "25"},
        {"frontsen", "0"}, {"rshotcnt", "1000"}, {"tshotcnt", "15000"},
        {"rdstconf", "jomt,2501110001,30,82,0"}, {"rdstinfo", "90061000,3600000,12,3,0"},
        {"rdsconf1", "jomt,2501110001,M1,82,0"}, {"settdsn", "GF24112001"}, {"setldmsn", "LD24112001"},
        {"settdcnf", "6950,0"}, {"setldmcnf", "6900,7000,7100,0,0,0"}, {"setmotor", "0,0,0,0,0"},
        {"shotconf", "1000"}, {"dsfwver", "1.0.3"},
        {"rdsinfo4", "90061000,0,3600000,1800000,7200000,5400000,3723000"}, {"rdsinfo5", "1234,2,0,0,0"},
        {"rdsinfo7", "0,0,0,7200000,3600000"}, {"rdsinfo8", "5400000,1800000,0,0,0"}}

    ''' <summary>
    ''' The write commands named apart from their read, by the read whose value they set.
    ''' </summary>
    Private ReadOnly WriteOf As New Dictionary(Of String, String) From {
        {"wrstconf", "rdstconf"}, {"wrstinfo", "rdstinfo"}, {"wrsconf1", "rdsconf1"}, {"wrsinfo4", "rdsinfo4"}}

    ''' <summary>
    ''' Writes answered with the values they stored; every other write is answered "success".
    ''' </summary>
    Private ReadOnly EchoWrites As String() = {"settdsn", "setldmsn", "settdcnf", "setldmcnf",
        "setmotor", "shotconf", "wrsconf1", "wrsinfo4"}

    Sub Main(args As String())
        Dim port As New IO.Ports.SerialPort(args(0), 230400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
        port.NewLine = vbLf
        port.Open()
        Do
            Dim line As String = port.ReadLine().TrimEnd(ControlChars.Cr)
            If line = String.Empty Then Continue Do
            Dim reply As String = Answer(line)
            If reply IsNot Nothing Then port.Write(reply & vbLf)
        Loop
    End Sub

    ''' <summary>
    ''' The reply to one command line such as "[sbcartsn 2503234001]", or Nothing for a line the
    ''' device does not know.
    ''' </summary>
    Private Function Answer(line As String) As String
        Dim body As String = line.Trim().TrimStart("["c).TrimEnd("]"c)
        Dim space As Integer = body.IndexOf(" "c)
        Dim name As String = If(space < 0, body, body.Substring(0, space))
        Dim values As String = If(space < 0, String.Empty, body.Substring(space + 1).Trim())
        If name.StartsWith("sb") Then name = name.Substring(2)

        Select Case name
            Case "cartauth", "mainauth"
                Return Reply(name, "success")
            Case "resetinf"
                Stored("rdsconf1") = String.Empty
                Stored("settdcnf") = "0,0"
                Stored("setldmcnf") = "0,0,0,0,0,0"
                Stored("shotconf") = "0"
                Return Reply(name, "ok")
        End Select

        Dim key As String = If(WriteOf.ContainsKey(name), WriteOf(name), name)
        If Not Stored.ContainsKey(key) Then Return Nothing
        If key = name And (values = String.Empty Or name.StartsWith("rd") Or name = "dsfwver") Then
            Return Reply(name, Stored(key))
        End If

        ' The five-field record keeps its factory code in lower case, as its echo shows.
        If name = "wrsconf1" AndAlso values.Split(","c).Length = 5 Then
            Dim fields As String() = values.Split(","c)
            fields(0) = fields(0).ToLower()
            values = String.Join(",", fields)
        End If
        Stored(key) = values
        Return Reply(name, If(Array.IndexOf(EchoWrites, name) >= 0, values, "success"))
    End Function

    Private Function Reply(name As String, values As String) As String
        Return "[" & name & " " & values & "]"
    End Function

End Module
