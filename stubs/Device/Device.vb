' Stand-in for the controller (AVC, version v9/v10/v13) or transmitter (GARVIDEX, v8/v11) device that
' 002_LanteZo talks to over a serial port. start-device.sh runs it behind socat on a pseudo-terminal:
'   mono Device.exe <config-file>
' Requests ("key=args" + CR) come on standard input, replies ("key=f0,f1,..." + CR) go to standard
' output. The state starts from the config file (the programs' key=value format); a write changes it
' and is answered with the key's full fields. dataDump streams the settings; flshWrite/flshRest/
' flshDflt keep a flash copy and the start values. Lines put into "<config-file>.set" are applied as
' writes without a reply, then the file is deleted (write it elsewhere and rename it into place).
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Threading

Module Device
    ReadOnly ChannelKeys As String() = {"aiScale", "aoCfg", "aoScale", "aiPoll", "aoPoll", "vavCfg", "cfmCal", "diCfg", "vlvId", "cavSetName"}
    ReadOnly ActionKeys As String() = {"flshWrite", "flshRest", "flshDflt", "mark", "sysReset", "ping", "bslReq", "resetBluetooth", "AimFlshWrite", "AimFlshRest", "AimFlshDflt"}
    ReadOnly LiveKeys As String() = {"flow", "pidFlow", "aiPoll", "aoPoll", "rawHz", "flowStatus", "sysInfo1", "diPoll", "flDirty", "usbStatus", "bacStatus", "cpuPass", "setClk"}
    ' vavCfg sub-writes "vavCfg=N,<part>,..." and the first field each part fills.
    ReadOnly VavParts As String() = {"set", "cfmalrm", "cfmdev", "fvalrm", "fvdev", "sashalrm"}
    ReadOnly VavStart As Integer() = {1, 4, 9, 14, 19, 24}

    ReadOnly Names As New List(Of String)
    Dim Values As New Dictionary(Of String, List(Of String))
    Dim Totalizers As New SortedDictionary(Of Integer, Double)
    Dim Flash, Factory As Dictionary(Of String, List(Of String))
    Dim AimFlash, AimFactory As SortedDictionary(Of Integer, Double)
    Dim IsController As Boolean
    ReadOnly Gate As New Object
    Dim Output As Stream

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: mono Device.exe <config-file>")
            Return 2
        End If
        For Each line In File.ReadAllLines(args(0))
            Handle(line, True)
        Next
        Dim major = GetField("version", 0).TrimStart("v"c).Split("."c)(0)
        IsController = major = "9" OrElse major = "10" OrElse major = "13"
        Flash = Snapshot()
        Factory = Snapshot()
        AimFlash = New SortedDictionary(Of Integer, Double)(Totalizers)
        AimFactory = New SortedDictionary(Of Integer, Double)(Totalizers)
        Output = Console.OpenStandardOutput()
        Dim watcher As New Thread(Sub() WatchSetFile(args(0) & ".set")) With {.IsBackground = True}
        watcher.Start()

        Dim input = Console.OpenStandardInput()
        Dim buf(255) As Byte
        Dim pending As New StringBuilder
        Do
            Dim n = input.Read(buf, 0, buf.Length)
            If n <= 0 Then Exit Do
            For i = 0 To n - 1
                Dim c = ChrW(buf(i))
                If c = vbCr OrElse c = vbLf Then
                    Dim request = pending.ToString()
                    pending.Clear()
                    SyncLock Gate
                        Dim reply = Handle(request, False)
                        If reply IsNot Nothing Then Send(reply)
                    End SyncLock
                Else
                    pending.Append(c)
                End If
            Next
        Loop
        Return 0
    End Function

    Sub WatchSetFile(path As String)
        Do
            Thread.Sleep(200)
            If File.Exists(path) Then
                Dim lines = File.ReadAllLines(path)
                SyncLock Gate
                    For Each line In lines
                        Handle(line, True)
                    Next
                End SyncLock
                File.Delete(path)
            End If
        Loop
    End Sub

    Sub Send(text As String)
        Dim bytes = Encoding.ASCII.GetBytes(text & vbCr)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

    ' Applies one request. quiet = config file or side file: keys may be created, nothing is answered.
    Function Handle(line As String, quiet As Boolean) As String
        line = line.Trim()
        If line = "" Then Return Nothing
        Dim eq = line.IndexOf("="c)
        If eq < 1 Then Return If(quiet, Nothing, "ERROR")
        Dim key = line.Substring(0, eq).Trim()
        Dim args = line.Substring(eq + 1).Trim()
        Dim f = args.Split(","c).Select(Function(s) s.Trim()).ToList()
        While f.Count > 0 AndAlso f(0) = ""
            f.RemoveAt(0)
        End While

        If key = "version" AndAlso f.Count < 2 Then Return If(quiet, Nothing, Read("version"))
        If key = "dataDump" OrElse (IsController AndAlso (key = "dataDump1" OrElse key = "dataDump2")) Then
            If Not quiet Then Dump(key)
            Return Nothing
        End If
        If key = "AimTotalizer" Then Return Totalizer(f, quiet)
        If ActionKeys.Contains(key) Then
            If quiet Then Return Nothing
            Action(key)
            Return key & "=OK"
        End If

        Dim name = key
        Dim first = 0
        If ChannelKeys.Contains(key) Then
            If f.Count = 0 Then
                name = Names.FirstOrDefault(Function(k) k.StartsWith(key & "="))
                If name Is Nothing Then name = key & "=1"
            Else
                name = key & "=" & f(0)
                first = 1
            End If
        End If
        If Not Values.ContainsKey(name) Then
            If Not quiet Then Return "Unknown Command/Key: " & line
            Names.Add(name)
            Values(name) = New List(Of String)
            If first = 1 Then Values(name).Add(f(0))
        End If

        If f.Count > first Then
            Dim vals = Values(name)
            Dim at = 0
            Dim changed = False
            If key = "vavCfg" AndAlso f.Count > 1 AndAlso VavParts.Contains(f(1)) Then
                at = VavStart(Array.IndexOf(VavParts, f(1))) - 2
                first = 2
            End If
            For i = first To f.Count - 1
                If f(i) = "" Then Continue For
                While vals.Count <= at + i
                    vals.Add("")
                End While
                changed = changed OrElse vals(at + i) <> f(i)
                vals(at + i) = f(i)
            Next
            If changed AndAlso Not quiet AndAlso Not IsLive(name) Then SetValue("flDirty", "1")
        End If
        Return If(quiet, Nothing, Read(name))
    End Function

    Function Read(name As String) As String
        Dim key = name.Split("="c)(0)
        Return If(key = "vavCfg", "vavCfg= ", key & "=") & String.Join(",", Values(name))
    End Function

    Function IsLive(name As String) As Boolean
        Dim key = name.Split("="c)(0)
        Return LiveKeys.Contains(key) OrElse (key.StartsWith("Aim") AndAlso key <> "AimAccunetId")
    End Function

    Function GetField(name As String, index As Integer) As String
        If Not Values.ContainsKey(name) OrElse Values(name).Count <= index Then Return ""
        Return Values(name)(index)
    End Function

    Sub SetValue(name As String, value As String)
        If Values.ContainsKey(name) Then Values(name) = New List(Of String) From {value}
    End Sub

    Sub Increment(name As String)
        Dim n As Integer
        Integer.TryParse(GetField(name, 0), n)
        SetValue(name, (n + 1).ToString())
    End Sub

    ' dataDump streams every setting, version first; dataDump1 and dataDump2 stream the two halves.
    Sub Dump(key As String)
        Dim lines = Names.Where(Function(k) Not IsLive(k)).OrderBy(Function(k) If(k = "version", 0, 1)).Select(AddressOf Read).ToList()
        Dim half = (lines.Count + 1) \ 2
        If key = "dataDump1" Then lines = lines.Take(half).ToList()
        If key = "dataDump2" Then lines = lines.Skip(half).ToList()
        For Each l In lines
            Send(l)
        Next
    End Sub

    Function Snapshot() As Dictionary(Of String, List(Of String))
        Return Names.Where(Function(k) Not IsLive(k)).ToDictionary(Function(k) k, Function(k) New List(Of String)(Values(k)))
    End Function

    Sub Restore(copy As Dictionary(Of String, List(Of String)))
        For Each kv In copy
            If kv.Key = "flshCnt" Then Continue For
            If Not Values.ContainsKey(kv.Key) Then Names.Add(kv.Key)
            Values(kv.Key) = New List(Of String)(kv.Value)
        Next
    End Sub

    Sub Action(key As String)
        Select Case key
            Case "flshWrite"
                Flash = Snapshot()
                Increment("flshCnt")
                SetValue("flDirty", "0")
            Case "flshRest", "sysReset"
                Restore(Flash)
                SetValue("flDirty", "0")
            Case "flshDflt"
                Restore(Factory)
                SetValue("flDirty", "1")
            Case "AimFlshWrite"
                AimFlash = New SortedDictionary(Of Integer, Double)(Totalizers)
                Increment("AimFlshCnt")
                SetValue("AimFlDirty", "0")
            Case "AimFlshRest"
                Totalizers = New SortedDictionary(Of Integer, Double)(AimFlash)
                SetValue("AimFlDirty", "0")
            Case "AimFlshDflt"
                Totalizers = New SortedDictionary(Of Integer, Double)(AimFactory)
                SetValue("AimFlDirty", "1")
        End Select
    End Sub

    ' AccuNet totalizer table: "add,node,default cfm", "del,node", "list"; a read answers the total.
    ' The stand-in has no network, so each node reports its default airflow.
    Function Totalizer(f As List(Of String), quiet As Boolean) As String
        Dim node As Integer
        Dim cfm As Double
        If f.Count > 1 AndAlso Integer.TryParse(f(1), node) Then
            If f(0) = "add" Then
                Double.TryParse(If(f.Count > 2, f(2), "0"), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, cfm)
                Totalizers(node) = cfm
            ElseIf f(0) = "del" Then
                Totalizers.Remove(node)
            End If
            If Not quiet Then SetValue("AimFlDirty", "1")
        End If
        If quiet Then Return Nothing
        If f.Count > 0 AndAlso f(0) = "list" Then
            For Each kv In Totalizers
                Send(String.Format(Globalization.CultureInfo.InvariantCulture, "AimTotalizer=({0}) online,AIM-{0},{1},{2},{2},0,0", kv.Key, 100000 + kv.Key, kv.Value))
            Next
            Return "AimTotalizer= End of List"
        End If
        Return "AimTotalizer=" & Totalizers.Values.Sum().ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
