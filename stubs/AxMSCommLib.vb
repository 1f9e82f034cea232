' Stand-in for AxMSCommLib.AxMSComm, the serial-port control through which the sound level meter
' is read. There is no COM here and no meter: while the port is open, the bytes of the file or
' device that the environment variable MSCOMM_COM<n> names (n = CommPort) are what the meter sends
' on COM port n.
Imports System.ComponentModel

Namespace Global.AxMSCommLib

    Public Class AxMSComm
        Inherits Control
        Implements ISupportInitialize

        Private objStream As IO.Stream

        Public CommPort As Short = 1
        Public ContainingControl As ContainerControl
        Public OcxState As AxHost.State
        Public Shadows RightToLeft As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property PortOpen() As Boolean
            Get
                Return objStream IsNot Nothing
            End Get
            Set(ByVal Value As Boolean)
                If Value AndAlso objStream Is Nothing Then
                    Dim strSource As String = Environment.GetEnvironmentVariable("MSCOMM_COM" & CommPort)
                    If String.IsNullOrEmpty(strSource) Then Throw New IO.IOException("COM" & CommPort & ": MSCOMM_COM" & CommPort & " is not set")
                    objStream = New IO.FileStream(strSource, IO.FileMode.Open, IO.FileAccess.Read)
                ElseIf Not Value AndAlso objStream IsNot Nothing Then
                    objStream.Close()
                    objStream = Nothing
                End If
            End Set
        End Property

        ''' <summary>
        ''' The characters received since the last call; empty when none came.
        ''' </summary>
        Public ReadOnly Property Input() As Object
            Get
                Dim buffer(1023) As Byte
                Dim count As Integer = objStream.Read(buffer, 0, buffer.Length)
                Return System.Text.Encoding.ASCII.GetString(buffer, 0, count)
            End Get
        End Property

    End Class

End Namespace
