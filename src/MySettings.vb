''' <summary>
''' Keeps two digit counts in shared fields, visible across the whole process, that start at 2 and
''' 3. Each setter stores the absolute value, so assigning -4 keeps 4.
''' </summary>
Public Class MySettings
    Private Shared _matrixdigit As Integer = 2
    Private Shared _rounddigit As Integer = 3

    Public Shared Property MatrixDigit() As Integer
        Get
            Return _matrixdigit
        End Get
        Set(ByVal value As Integer)
            _matrixdigit = Math.Abs(value)

        End Set
    End Property

    Public Shared Property RoundDigit() As Integer
        Get
            Return _rounddigit
        End Get
        Set(ByVal value As Integer)
            _rounddigit = Math.Abs(value)

        End Set
    End Property

End Class
