''' <summary>
''' Holds three counts, a total and two parts, read from an array or a slash-separated string and
''' written back to either form, warning when the total is below the parts' sum.
''' </summary>
Public Class NOSClass

    Public NC As Integer = 0
    Public NC1 As Integer = 0
    Public NC2 As Integer = 0

    Public Sub New(ByVal NCAll() As Integer)
        If NCAll.Length = 3 Then
            NC = NCAll(0)
            NC1 = NCAll(1)
            NC2 = NCAll(2)
            CheckAndAnnounceIfBad()
        Else
            MsgBox("Некорректное объявление количества детей")
        End If
    End Sub

    Public Sub New(ByVal NCAll As String)
        If IsDBNull(NCAll) Then
            NC = -1 : NC1 = -1 : NC2 = -1
        ElseIf NCAll = "" Then
            NC = -1 : NC1 = -1 : NC2 = -1
        Else
            ' The padding guarantees at least three fields, so "5" gives 5/0/0; Val turns
            ' unparsable text into 0.
            Dim s() As String = Split(NCAll & "/0/0/0/0", "/")
            NC = Val(s(0)) : NC1 = Val(s(1)) : NC2 = Val(s(2))
        End If
        CheckAndAnnounceIfBad()
    End Sub

    Public Function NosArray() As Integer()
        Return {NC, NC1, NC2}
    End Function

    Public Function NosString() As String
        ' All three at -1 marks the empty value, which maps back to an empty string.
        If NC = -1 And NC1 = -1 And NC2 = -1 Then
            Return ""
        Else
            Return NC & "/" & NC1 & "/" & NC2
        End If
    End Function

    Private Sub CheckAndAnnounceIfBad()
        If NC < NC1 + NC2 Then
            MsgBox("Внимание!" & vbLf & NosString() & vbLf & "неправдоподобные численности!", vbExclamation, My.MySettings.Default.ProjectNick)
        End If
    End Sub

End Class
