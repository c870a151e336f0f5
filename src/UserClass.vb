''' <summary>
''' Builds a machine-specific number from the serial of the volume holding the application's base
''' directory, then offsets it from a file value or by user name.
''' </summary>
Public Class UserClass
    ''' <summary>
    ''' Stays -1 when the drive is not ready, though a positive file shift is still added.
    ''' </summary>
    Public DriveSerialNumber As Long = -1
    Sub New()
        Dim fso As Object = CreateObject("Scripting.FileSystemObject")
        Dim currentDrive = fso.GetDrive(fso.GetDriveName(System.AppDomain.CurrentDomain.BaseDirectory))
        If currentDrive.IsReady Then
            DriveSerialNumber = currentDrive.SerialNumber
        End If

        Dim Shifter = ShiftForCompID()

        ' A positive file shift takes precedence, and the user-name offsets apply only when the
        ' shift is zero or negative.
        If Shifter > 0 Then
            DriveSerialNumber += Shifter
        Else
            ' User-name comparisons are case-sensitive, so each name adds its own offset, e.g. 1,
            ' 2 or 3.
            If DriveSerialNumber = 1584074084 Then
                If Environment.UserName = "smithjd" Then
                    DriveSerialNumber += 1
                End If

                If Environment.UserName = "jonesab" Then
                    DriveSerialNumber += 2
                End If

                If Environment.UserName = "Admin" Then
                    DriveSerialNumber += 3
                End If
            End If

            If DriveSerialNumber = -200635917 Then
                If Environment.UserName = "admin" Then
                    DriveSerialNumber += 1
                End If
            End If
        End If

        currentDrive = Nothing
        fso = Nothing
    End Sub

    Private Function ShiftForCompID() As Integer
        Dim filePath As String = "C:\U\u.txt"

        If IO.File.Exists(filePath) Then
            Dim fileText = IO.File.ReadAllText(filePath)
            ' A missing or empty file gives 0, and Val reads only leading numeric text, so "7x"
            ' yields 7.
            If fileText = "" Then
                Return 0
            Else
                Return Val(fileText)
            End If
        Else
            Return 0
        End If
    End Function
End Class
