' Stand-in for the J2i.Net.XInputWrapper library: this machine has no Xbox 360 pad, so nothing
' here reads a device. While polling, every pad takes its state from the text file named by the
' environment variable XINPUT_PAD_FILE, one input per line: a held button by name (A, B, X, Y,
' Back, Start, DPadUp, DPadDown, DPadLeft, DPadRight, LeftShoulder, RightShoulder, LeftStick,
' RightStick) and an axis as NAME=value (LeftThumbX, LeftThumbY, RightThumbX, RightThumbY from
' -32768 to 32767; LeftTrigger, RightTrigger from 0 to 255). No variable or no file is an idle pad.
' Vibrate prints one line to standard output instead of rumbling.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.IO
Imports System.Threading

Namespace J2i.Net.XInputWrapper

    Public Class XboxController

        Private Shared ReadOnly Pads(3) As XboxController
        Private Shared PollTimer As Timer

        Private Held As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Private Axes As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)

        Public Shared Function RetrieveController(ByVal index As Integer) As XboxController
            SyncLock Pads
                If Pads(index) Is Nothing Then Pads(index) = New XboxController()
                Return Pads(index)
            End SyncLock
        End Function

        Public Shared Sub StartPolling()
            If PollTimer Is Nothing Then PollTimer = New Timer(AddressOf Poll, Nothing, 0, 10)
        End Sub

        Public Shared Sub StopPolling()
            If PollTimer IsNot Nothing Then PollTimer.Dispose()
            PollTimer = Nothing
        End Sub

        Private Shared Sub Poll(ByVal state As Object)
            Dim path As String = Environment.GetEnvironmentVariable("XINPUT_PAD_FILE")
            Dim lines As String() = {}
            Try
                If path <> "" AndAlso File.Exists(path) Then
                    ' Shared, so that a person or a test can write the file while it is read.
                    Using reader As New StreamReader(New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete))
                        lines = reader.ReadToEnd().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    End Using
                End If
            Catch ex As IOException
                Return
            End Try
            Dim held As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim axes As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            For Each line As String In lines
                Dim parts As String() = line.Split("="c)
                Dim value As Integer
                If parts.Length = 2 AndAlso Integer.TryParse(parts(1).Trim(), value) Then
                    axes(parts(0).Trim()) = value
                ElseIf line.Trim() <> "" Then
                    held.Add(line.Trim())
                End If
            Next
            For Each pad As XboxController In Pads
                If pad IsNot Nothing Then
                    pad.Held = held
                    pad.Axes = axes
                End If
            Next
        End Sub

        Private Function Axis(ByVal name As String) As Integer
            Dim value As Integer
            Axes.TryGetValue(name, value)
            Return value
        End Function

        Public ReadOnly Property LeftThumbStick As Point
            Get
                Return New Point(Axis("LeftThumbX"), Axis("LeftThumbY"))
            End Get
        End Property

        Public ReadOnly Property RightThumbStick As Point
            Get
                Return New Point(Axis("RightThumbX"), Axis("RightThumbY"))
            End Get
        End Property

        Public ReadOnly Property LeftTrigger As Integer
            Get
                Return Axis("LeftTrigger")
            End Get
        End Property

        Public ReadOnly Property RightTrigger As Integer
            Get
                Return Axis("RightTrigger")
            End Get
        End Property

        Public ReadOnly Property IsDPadUpPressed As Boolean
            Get
                Return Held.Contains("DPadUp")
            End Get
        End Property

        Public ReadOnly Property IsDPadDownPressed As Boolean
            Get
                Return Held.Contains("DPadDown")
            End Get
        End Property

        Public ReadOnly Property IsDPadLeftPressed As Boolean
            Get
                Return Held.Contains("DPadLeft")
            End Get
        End Property

        Public ReadOnly Property IsDPadRightPressed As Boolean
            Get
                Return Held.Contains("DPadRight")
            End Get
        End Property

        Public ReadOnly Property IsAPressed As Boolean
            Get
                Return Held.Contains("A")
            End Get
        End Property

        Public ReadOnly Property IsBPressed As Boolean
            Get
                Return Held.Contains("B")
            End Get
        End Property

        Public ReadOnly Property IsXPressed As Boolean
            Get
                Return Held.Contains("X")
            End Get
        End Property

        Public ReadOnly Property IsYPressed As Boolean
            Get
                Return Held.Contains("Y")
            End Get
        End Property

        Public ReadOnly Property IsBackPressed As Boolean
            Get
                Return Held.Contains("Back")
            End Get
        End Property

        Public ReadOnly Property IsStartPressed As Boolean
            Get
                Return Held.Contains("Start")
            End Get
        End Property

        Public ReadOnly Property IsLeftShoulderPressed As Boolean
            Get
                Return Held.Contains("LeftShoulder")
            End Get
        End Property

        Public ReadOnly Property IsRightShoulderPressed As Boolean
            Get
                Return Held.Contains("RightShoulder")
            End Get
        End Property

        Public ReadOnly Property IsLeftStickPressed As Boolean
            Get
                Return Held.Contains("LeftStick")
            End Get
        End Property

        Public ReadOnly Property IsRightStickPressed As Boolean
            Get
                Return Held.Contains("RightStick")
            End Get
        End Property

        Public Sub Vibrate(ByVal leftMotor As Double, ByVal rightMotor As Double, ByVal length As TimeSpan)
            Console.WriteLine("Vibrate left={0} right={1} length={2}", leftMotor, rightMotor, length)
        End Sub

    End Class

End Namespace
