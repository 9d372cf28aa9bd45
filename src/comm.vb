''' <summary>
''' Holds program-wide state that any code can reach: a Settings instance, a PJSET project record
''' and a DataClass object, all created when the module initialises, plus a registration-code check.
''' </summary>
Module comm
    'to load the delay
    Public delay(18) As Integer
    Public vars As Settings = New Settings
    Public pjtype As PJSET = New PJSET
    Class Settings
        Public safecode As String
        Public strPicPath As String
        Public strTitle As String
        Public phone As String
        Public txphone As String
        Public picshowtype As Integer
        Public computerid As String
        Public myregcode As String
        Public dayuse As String
        Public delay As Integer
    End Class
    Class PJSET 'project setting
        Public name As String
        Public user As String
        Public pjtype As String
        Public phone As String
        Public memo As String
    End Class
    Public db As DataClass = New DataClass
    ''' <summary>
    ''' Accepts strreg only when it equals the absolute value of vars.computerid times 432743, so a
    ''' computerid of "-2" needs "865486"; Double.Parse throws on empty or non-numeric text rather
    ''' than returning False.
    ''' </summary>
    Public Function RegVerfiy(ByVal strreg As String) As Boolean

        'get the verfiy code and verfiy here
        If Math.Abs(Double.Parse(vars.computerid) * 432743) = Double.Parse(strreg) Then
            Return True
        Else
            Return False
        End If
    End Function

End Module
