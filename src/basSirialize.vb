Option Explicit On
Option Strict On

Module basSirialize

    Public Const DBLNULL As Double = -1.0E+308                                     ' Double型のNULL値
    Public Const SGLNULL As Single = -1.0E+38!                                     ' Single型のNULL値
    Public Const LNGNULL As Long = -2147483648                                     ' Long型のNULL値
    Public Const INTNULL As Integer = -32768                                       ' Integer型のNULL値
    Public Const STRNULL As String = ""                                            ' String型のNULL値
    Public Const DATENULL As Date = #1/1/0100#                                     ' Date型のNULL値

    ''' <summary>
    ''' Pair of Double bounds; nothing in this module checks that minValue does not exceed maxValue.
    ''' </summary>
    Structure typKubunRange
        Dim minValue As Double
        Dim maxValue As Double
    End Structure

    ''' <summary>
    ''' Returns whatever object graph the file holds. FileMode.Open throws for a missing file before
    ''' the Try is reached, so in that case there is no stream to close.
    ''' </summary>
    Public Function LoadFromBinaryFile(ByVal path As String) As Object

        Dim fs As New System.IO.FileStream( _
                path, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim bf As New System.Runtime.Serialization.Formatters.Binary. _
                BinaryFormatter()

        Dim obj As Object
        Try
            obj = bf.Deserialize(fs)
        Finally
            ' Runs whether or not Deserialize throws, so a corrupt file still releases its handle
            ' while the exception passes to the caller.
            fs.Close()
        End Try

        Return obj

    End Function

    ''' <summary>
    ''' FileMode.Create overwrites an existing file, so if Serialize fails partway the old content
    ''' is already gone and a partial file is left.
    ''' </summary>
    Public Sub SaveToBinaryFile(ByVal obj As Object, ByVal path As String)

        Dim fs As New System.IO.FileStream( _
            path, System.IO.FileMode.Create, System.IO.FileAccess.Write)

        Dim bf As New System.Runtime.Serialization.Formatters.Binary. _
                BinaryFormatter()

        Try
            bf.Serialize(fs, obj)
        Finally
            fs.Close()
        End Try
    End Sub

End Module
