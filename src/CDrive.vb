Namespace DriveInfo

    ''' <summary>
    ''' Drive and memory sizes as text.
    ''' </summary>
    Public Class CDrive

        ''' <summary>
        ''' Gives a byte count in the largest unit it reaches (Bytes, KB, MB, GB, TB; 1024 to a step),
        ''' rounded to two decimals: 408021893120 bytes (380 * 1024 ^ 3) give "380 GB".
        ''' </summary>
        Public Shared Function ConvertFreeBytes(ByVal bytes As Double) As String
            Dim units() As String = {"Bytes", "KB", "MB", "GB", "TB"}
            Dim i As Integer = 0

            Do While bytes >= 1024 AndAlso i < units.Length - 1
                bytes = bytes / 1024
                i += 1
            Loop
            Return Math.Round(bytes, 2) & " " & units(i)
        End Function

    End Class

End Namespace
