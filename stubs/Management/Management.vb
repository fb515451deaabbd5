' Stand-in for System.Management (WMI), used off Windows in place of the real assembly. It holds
' only the members that the keyboard tester calls, and answers "Select * from Win32_Keyboard"
' from the machine's input devices: /proc/bus/input/devices, or the file in that format that the
' environment variable INPUT_DEVICES names. A query for another class answers no objects.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Inherits ComponentModel.Component

        Private ReadOnly className As String

        ' The scope is root\cimv2 for every caller; only the class after FROM is read.
        Public Sub New(scope As String, queryString As String)
            Dim words = queryString.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim at = Array.FindIndex(words, Function(w) w.Equals("from", StringComparison.OrdinalIgnoreCase))
            className = If(at >= 0 AndAlso at + 1 < words.Length, words(at + 1), "")
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementBaseObject)
            If className.Equals("Win32_Keyboard", StringComparison.OrdinalIgnoreCase) Then
                Dim path = If(Environment.GetEnvironmentVariable("INPUT_DEVICES"), "/proc/bus/input/devices")
                Dim device As New Dictionary(Of String, String)
                For Each line In File.ReadAllLines(path).Concat({""})
                    Dim eq = line.IndexOf("="c)
                    If line.Trim() = "" Then
                        Dim keyboard = AsKeyboard(device)
                        If keyboard IsNot Nothing Then found.Add(keyboard)
                        device.Clear()
                    ElseIf line.Length > 3 AndAlso eq > 3 Then
                        ' "N: Name=..." and "B: KEY=..." both give a key and its value.
                        device(line.Substring(3, eq - 3)) = line.Substring(eq + 1).Trim()
                    End If
                Next
            End If
            Return New ManagementObjectCollection(found)
        End Function

        ' A keyboard is a device with the kbd handler whose KEY bitmap has KEY_A (code 30).
        Private Shared Function AsKeyboard(device As Dictionary(Of String, String)) As ManagementBaseObject
            If Not device.ContainsKey("Handlers") OrElse Not device.ContainsKey("KEY") Then Return Nothing
            If Not device("Handlers").Split(" "c).Contains("kbd") Then Return Nothing
            ' Hex words of the kernel's long size (64 bits), the highest first.
            Dim words = device("KEY").Split({" "c}, StringSplitOptions.RemoveEmptyEntries).
                Reverse().Select(Function(w) ULong.Parse(w, NumberStyles.HexNumber)).ToArray()
            Dim hasKey As Func(Of Integer, Boolean) = Function(code) code \ 64 < words.Length AndAlso
                                                                     (words(code \ 64) >> (code Mod 64) And 1UL) = 1UL
            If Not hasKey(30) Then Return Nothing
            Dim functionKeys = Enumerable.Range(59, 10).Concat({87, 88}).Concat(Enumerable.Range(183, 12))
            Return New ManagementBaseObject(New Dictionary(Of String, Object) From {
                {"SystemName", Environment.MachineName},
                {"Description", device("Name").Trim(""""c)},
                {"Name", Enumerable.Range(0, words.Length * 64).Count(hasKey) & "-key"},
                {"NumberOfFunctionKeys", functionKeys.Count(hasKey)},
                {"PNPDeviceID", device("Sysfs")},
                {"Layout", CultureInfo.CurrentCulture.KeyboardLayoutId.ToString("X8")},
                {"Status", "OK"}})
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable, IDisposable

        Private ReadOnly objects As List(Of ManagementBaseObject)

        Friend Sub New(objects As List(Of ManagementBaseObject))
            Me.objects = objects
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return objects.GetEnumerator()
        End Function

        ' The objects are read from a file and hold nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementBaseObject
        Private ReadOnly properties As Dictionary(Of String, Object)

        Friend Sub New(properties As Dictionary(Of String, Object))
            Me.properties = properties
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
