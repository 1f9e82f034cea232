Imports System.IO

''' <summary>
''' The datalog files of one folder.
''' </summary>
Public Class DataLogStore
    Private strPathPattern As String

    ''' <summary>
    ''' The folder that holds the datalog files.
    ''' </summary>
    Public Property PathPattern() As String
        Get
            Return strPathPattern
        End Get
        Set(ByVal Value As String)
            strPathPattern = Value
        End Set
    End Property

    ''' <summary>
    ''' The names, without folder, of the datalog files in the folder, sorted; none when the folder
    ''' does not exist.
    ''' </summary>
    Public ReadOnly Property FileList() As String()
        Get
            If Not Directory.Exists(strPathPattern) Then Return New String() {}
            Dim arrFiles() As String = Directory.GetFiles(strPathPattern, "*" & FormMain.SoundLog.FileDataExtention)
            For intIndex As Integer = 0 To arrFiles.Length - 1
                arrFiles(intIndex) = Path.GetFileName(arrFiles(intIndex))
            Next
            Array.Sort(arrFiles)
            Return arrFiles
        End Get
    End Property
End Class
