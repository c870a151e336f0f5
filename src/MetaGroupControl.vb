''' <summary>
''' A WinForms user control that draws one metagroup (keyed by myCT2) as a block that can be
''' dragged, resized and edited, and writes every change into the AllLists data of the open form
''' named "FamilyMaster". Block height encodes weekly hours, with each quarter hour equal to
''' VerticalStep pixels, while position and width are snapped to HorisontalStep/VerticalStep grids
''' and saved to the MetagroupSubjects row as X, Y and W. Dragging uses MindCursor, MindBottom and
''' MindRight: MouseDown fills them, MouseMove applies the offsets, and MouseUp clears them, snaps
''' and saves. Clicks open ListForm or SearchSubject dialogs, re-read the current rows and toggle
''' selection through the parent form.
''' </summary>
Public Class MetaGroupControl
    Public IsSelected As Boolean = False
    Public myCT2 As Integer = 0 'Код метагруппы
    Public myCP As Integer = 0 'Код предмета
    ''' <summary>
    ''' An empty array means no drag is under way; while the header is held, it keeps the press
    ''' point {X, Y} in Subject's coordinates.
    ''' </summary>
    Dim MindCursor As Integer() = {} 'Переменная таскания метагруппы за шапочку (надпись с предметом)
    ''' <summary>
    ''' Holds {Y} of the press on BottomLabel while resizing vertically; empty otherwise.
    ''' </summary>
    Dim MindBottom As Integer() = {} ' Переменная растягивания снизу
    ''' <summary>
    ''' Holds {X} of the press on RightLabel while resizing horizontally; empty otherwise.
    ''' </summary>
    Dim MindRight As Integer() = {} ' Переменная растягивания справо
    Dim MaxWidth As Integer = 300 'Содержимое зависит от свойства PanelOffice // при свойстве 100 ширина 600, при 50 - 300
    Dim MaxHeight As Integer = 300 'совпадает с Maxwidth
    ''' <summary>
    ''' Lowest allowed Top; also the origin that SendMyCoordinatesToDataBase subtracts when it
    ''' computes Y.
    ''' </summary>
    Dim MinimumOfTop As Integer = 22 'пространство вверху (высота шапочки) / (CustomOffice * 2), чтобы было красиво при любом значении
    Public HorisontalStep As Integer = 5 'Шаг метагруппы по горизонтали установленный в настройках 'Для значения 100 = 10 (колонок или часов)
    Public VerticalStep As Integer = 10 'Шаг по вертикали всегда равен 10


    Private SelectedBorderColor As Color = SystemColors.Highlight

    ''' <summary>
    ''' Reads the subject, current hours and current teacher for xCT2 from AllLists and shows them;
    ''' myCT2 = 0 leaves the labels as designed.
    ''' </summary>
    Sub New(ByVal xCT2 As Integer, ByVal MW As Integer, ByVal MH As Integer, ByVal HS As Integer, ByVal MinTop As Integer)
        InitializeComponent()

        myCT2 = xCT2 'Присвоим значение CT2
        ' The "MGC_" prefix plus the code gives each block on the form a distinct name.
        Me.Name = "MGC_" & myCT2 'Присвоим имя элемента
        MaxWidth = MW 'При минимальном DefaultValue = 300
        MaxHeight = MH 'При минимальном DefaultValue = 300
        HorisontalStep = HS 'Размерность метагруппы по горизонтали
        MinimumOfTop = MinTop

        'Здесь заполняем остальные значения
        If myCT2 <> 0 Then
            ' ParentAllLists never returns Nothing, so without a FamilyMaster form the lookups run
            ' against a new, empty AllLists.
            Dim AL As AllLists = ParentAllLists()

            If Not IsNothing(AL) Then
                Dim MGS As AllLists.MetagroupSubjectsRow = AL.MetagroupSubjects.FindByCT2(myCT2)
                If Not IsNothing(MGS) Then
                    'CP
                    myCP = MGS.CP

                    'Наименование предмета
                    Subject.Text = AL.Subjects.FindByCP(myCP).SubjectName

                    'Hours (Часы) и высота элемента
                    Dim mgh As AllLists.MetagroupHoursRow() = AL.MetagroupHours.Select("CT2 =" & myCT2 & " AND " & CurrentDateFilter())
                    ' Only exactly one current hours record is shown as a number; none or several
                    ' leave the "часы?" placeholder.
                    If mgh.Length = 0 Then
                        Hours.Text = "часы?"
                    ElseIf mgh.Length = 1 Then
                        If mgh(0).H > 9.75 Then
                            Dim msg As String = "Нагрузка более 9.75 часов не допускается"
                            MsgBox(msg, MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
                        End If
                        Hours.Text = Format(mgh(0).H, "0.00") 'Вывод с двумя знаками после разделителя в виде "1,00"
                    Else
                        Hours.Text = "часы?"
                        MsgBox("Больше одной действующей записи для количества часов")
                    End If
                    ' Val reads only "." as the decimal separator, hence the Replace of the
                    ' culture comma; for example 1,50 hours with VerticalStep 10 gives 4*10*1.5 =
                    ' 60 px, and placeholder text gives Val = 0.
                    Me.Height = 4 * VerticalStep * Val(Replace(Hours.Text, ",", "."))

                    'FIO (Учитель)
                    Dim MGT As AllLists.MetaGroupTeachersRow() = AL.MetaGroupTeachers.Select("CT2 =" & myCT2 & " AND " & CurrentDateFilter())
                    If MGT.Length = 0 Then
                        FIO.Text = "Учитель"
                    ElseIf MGT.Length = 1 Then
                        ' A teacher row whose CT1 is missing from Tarif1 is reported as deleted
                        ' instead of throwing.
                        Dim Tarif As AllLists.Tarif1Row = AL.Tarif1.FindByCT1(MGT(0).CT1)
                        If IsNothing(Tarif) Then
                            FIO.Text = "УЧИТЕЛЬ УДАЛЕН"
                        Else
                            FIO.Text = Tarif.FIO
                        End If
                    Else
                        FIO.Text = "Учитель"
                        Dim msg As String = "Назначено больше одного учителя:" + Chr(10)
                        ' Lists every current teacher, deleted ones included, so the warning shows
                        ' all the conflicting assignments.
                        For i = 0 To UBound(MGT)
                            Dim Fam As String = "УЧИТЕЛЬ УДАЛЕН"
                            If Not IsNothing(AL.Tarif1.FindByCT1(MGT(i).CT1)) Then Fam = AL.Tarif1.FindByCT1(MGT(i).CT1).FIO
                            msg = msg + Chr(10) + Fam
                        Next
                        MsgBox(msg, MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
                    End If

                Else
                    Hours.Text = "часы?"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The left quarter of the header is a click zone for picking a subject (normal cursor); the
    ''' rest is the drag handle.
    ''' </summary>
    Private Sub Subject_MouseMove(sender As Object, e As MouseEventArgs) Handles Subject.MouseMove
        'Данный обработчик отвечает за визуализацию перетаскивания метагруппы за "шапочку" (надпись с предметом)
        If e.X <= Subject.Width / 4 Then
            Subject.Cursor = Cursors.Default
        Else
            Subject.Cursor = Cursors.NoMove2D
        End If

        ' e.X/e.Y stay relative to Subject, which moves with the control, so the offset from the
        ' original press point is the distance to shift the whole block.
        If MindCursor.Length = 2 Then
            Dim dX As Integer = e.X - MindCursor(0)
            Dim dY As Integer = e.Y - MindCursor(1)
            ' A move is rejected as a whole if it would put the block at Left <= 0 or above
            ' MinimumOfTop; the stored coordinates are updated on every accepted step.
            If Me.Left + dX > 0 And Me.Top + dY >= MinimumOfTop Then
                Me.Left = Me.Left + dX
                Me.Top = Me.Top + dY
                SendMyCoordinatesToDataBase()
            End If

        End If
    End Sub

    Private Sub Subject_MouseDown(sender As Object, e As MouseEventArgs) Handles Subject.MouseDown
        'Данный обработчик отвечает за визуализацию перетаскивания метагруппы за "шапочку" (надпись с предметом)
        MindCursor = {e.X, e.Y}
    End Sub

    ''' <summary>
    ''' Ends a header drag: snaps the block to the grid, saves it, and offers deletion if it was
    ''' dropped over the trash picture on FamilyMaster.
    ''' </summary>
    Private Sub Subject_MouseUp(sender As Object, e As MouseEventArgs) Handles Subject.MouseUp
        'Данный обработчик отвечает за визуализацию перетаскивания метагруппы за "шапочку" (надпись с предметом)
        MindCursor = {}
        Dim NewY As Single = Me.Left / HorisontalStep
        Dim NewX As Single = Me.Top / VerticalStep
        ' Math.Round rounds halves to even, so with HorisontalStep 5 a Left of 37 gives 7.4 -> 7
        ' -> 35, and Top 23 with VerticalStep 10 gives 2.3 -> 2 -> 20.
        NewY = Math.Round(NewY, 0)
        NewX = Math.Round(NewX, 0)
        Me.Left = NewY * HorisontalStep
        Me.Top = NewX * VerticalStep
        ' Snapping may land above MinimumOfTop (20 < 22 in the example); one vertical step down
        ' puts the block back below the header area (30).
        If Me.Top < MinimumOfTop Then Me.Top = Me.Top + VerticalStep
        SendMyCoordinatesToDataBase()

        'Определяем прямоугольник корзинки, проверяем пересечение и при согласии удаляем метагруппу
        Dim Ar As Rectangle = New Rectangle(0, 0, 1, 1)
        For Each frm As Form In Application.OpenForms
            If frm.Name = "FamilyMaster" Then
                Dim FM As FamilyMaster = frm
                ' Trash X is taken in the form's layout: panel offset plus picture offset; Y uses
                ' only the picture's Top.
                Ar.X = FM.TableLayoutPanel1.Left + FM.PictureBox1.Left
                Ar.Y = FM.PictureBox1.Top
                Ar.Width = FM.PictureBox1.Width
                Ar.Height = FM.PictureBox1.Height
                Exit For
            End If
        Next

        If Ar.X <> 0 Then 'Корзинка найдена
            ' Overlap is tested by listing every pixel column of the block and of the trash and
            ' intersecting them; for example a block at 100..149 and trash at 140..169 share
            ' 140..149.
            Dim myX As Integer() = New Integer(Me.Width - 1) {}
            For i = 0 To Me.Width - 1
                myX(i) = Me.Left + i
            Next
            Dim arX As Integer() = New Integer(Ar.Width - 1) {}
            For i = 0 To Ar.Width - 1
                arX(i) = i + Ar.Left
            Next
            Dim mp As Integer() = myX.Intersect(arX).ToArray

            ' Rows are compared only when columns overlap, so both axes must intersect before
            ' deletion is offered.
            If mp.Length > 0 Then
                Dim myY As Integer() = New Integer(Me.Height - 1) {}
                For i = 0 To Me.Height - 1
                    myY(i) = Me.Top + i
                Next
                Dim arY As Integer() = New Integer(Ar.Height - 1) {}
                For i = 0 To Ar.Height - 1
                    arY(i) = i + Ar.Top
                Next
                Dim mp2 As Integer() = myY.Intersect(arY).ToArray

                If mp2.Length > 0 Then
                    If MsgBox("Удалить метагруппу?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.ProjectNick) = MsgBoxResult.Yes Then
                        For Each frm As Form In Application.OpenForms
                            If frm.Name = "FamilyMaster" Then
                                Dim FM As FamilyMaster = frm
                                ' Removal of the control and its data is left to
                                ' FamilyMaster.RemoveMetaGroupControl.
                                FM.RemoveMetaGroupControl(myCT2)
                                Exit For
                            End If
                        Next
                    End If
                End If

            End If
        End If
    End Sub

    Private Sub BottomLabel_MouseMove(sender As Object, e As MouseEventArgs) Handles BottomLabel.MouseMove
        BottomLabel.Cursor = Cursors.NoMoveVert
        If MindBottom.Length > 0 Then
            ' The new height must stay above two header heights plus the bottom strip and below
            ' MaxHeight minus Top and the strip; the height is saved as hours only on MouseUp.
            If Me.Height + e.Y - MindBottom(0) > 2 * Subject.Height + BottomLabel.Height And Me.Height + e.Y - MindBottom(0) < MaxHeight - Me.Top - BottomLabel.Height Then
                Me.Height = Me.Height + (e.Y - MindBottom(0))
            End If
        End If
    End Sub

    Private Sub RightLabel_MouseMove(sender As Object, e As MouseEventArgs) Handles RightLabel.MouseMove
        RightLabel.Cursor = Cursors.NoMoveHoriz
        If MindRight.Length > 0 Then
            ' The new width must exceed twice the Hours label plus the right strip and stay under
            ' MaxWidth minus Left; every accepted step is saved.
            If Me.Width + e.X - MindRight(0) > 2 * (Hours.Width + RightLabel.Width) And Me.Width + e.X - MindRight(0) < MaxWidth - Me.Left Then
                Me.Width = Me.Width + (e.X - MindRight(0))
                SendMyCoordinatesToDataBase()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts the dragged height to quarter hours and stores it as the metagroup's hours, capped
    ''' at 9.75.
    ''' </summary>
    Private Sub BottomLabel_MouseUp(sender As Object, e As MouseEventArgs) Handles BottomLabel.MouseUp
        MindBottom = {}
        Dim NewX As Single = Me.Height / VerticalStep
        NewX = Math.Round(NewX, 0)
        ' Example with VerticalStep 10: height 57 -> 5.7 -> 6 quarters -> 1.50 hours -> 60 px;
        ' height 400 -> 40 quarters = 10 hours, which exceeds the cap.
        If NewX / 4 <= 9.75 Then
            Me.Height = NewX * VerticalStep

            Hours.Text = Format(NewX / 4, "0.00") 'Вывод с двумя знаками после разделителя в виде "1,00"
        Else
            ' The cap case writes the hours with a dot, and the height is rebuilt from it:
            ' 9.75*4*10 = 390 px.
            Hours.Text = "9.75"
            Me.Height = Val(Replace(Hours.Text, ",", ".")) * 4 * VerticalStep
        End If
        ' The hours go to the metagroup's current hours record, as the Hours label reads them.
        Dim mgh As AllLists.MetagroupHoursRow() = ParentAllLists().MetagroupHours.Select("CT2 =" & myCT2 & " AND " & CurrentDateFilter())
        ' Hours are written back only when exactly one current record exists; otherwise only the
        ' label and height change.
        If mgh.Length = 1 Then mgh(0).H = Val(Replace(Hours.Text, ",", "."))
    End Sub

    Private Sub BottomLabel_MouseDown(sender As Object, e As MouseEventArgs) Handles BottomLabel.MouseDown
        MindBottom = {e.Y}
    End Sub

    Private Sub RightLabel_MouseUp(sender As Object, e As MouseEventArgs) Handles RightLabel.MouseUp
        MindRight = {}
        ' Snaps the width to whole horizontal steps, e.g. 48 px with step 5 -> 9.6 -> 10 -> 50 px.
        Dim NewY As Single = Me.Width / HorisontalStep
        NewY = Math.Round(NewY, 0)
        Me.Width = NewY * HorisontalStep
        SendMyCoordinatesToDataBase()
    End Sub

    Private Sub RightLabel_MouseDown(sender As Object, e As MouseEventArgs) Handles RightLabel.MouseDown
        MindRight = {e.X}
    End Sub

    Private Sub Subject_MouseClick(sender As Object, e As MouseEventArgs) Handles Subject.MouseClick
        ' A click in the left quarter chooses a subject; a click elsewhere on the header toggles
        ' selection.
        If e.X <= Subject.Width / 4 Then
            Dim S As New SearchSubject
            S.InitMe()
            S.ShowDialog()

            ' SelectedCP > 0 means a subject was chosen; otherwise the dialog is only disposed.
            If S.SelectedCP > 0 Then

                'Если выбран какой то предмет

                If S.IsNewSubject = True Then 'И если предмет новый, то записываем его в базу
                    Dim AL As AllLists = ParentAllLists()
                    ' A newly created subject is written through Subjects.SetMe before it is
                    ' attached, so the FindByCP in SetTheSubject can resolve it.
                    AL.Subjects.SetMe()
                End If

                SetTheSubject(S)

            End If
            S.Dispose()
        Else
            IsSelected = Not IsSelected
            CallParantMarkSelectedControls()
        End If
    End Sub

    ''' <summary>
    ''' Attaches the chosen subject; the first attach also creates the MetagroupSubjects row with
    ''' the current grid position, using the same X/Y/W conversion as SendMyCoordinatesToDataBase.
    ''' </summary>
    Sub SetTheSubject(SB As SearchSubject)
        myCP = SB.SelectedCP
        ' The name is read from the dialog's own AllLists, not the parent's.
        Subject.Text = SB.AllLists.Subjects.FindByCP(myCP).SubjectName 'Теперь текст у нас тоже ок
        Subject.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold) 'Сделаем шрифт жирным
        Dim AL As AllLists = ParentAllLists() 'Получаем родительский AllList, чтобы с ним работать дальше
        Dim Row As AllLists.MetagroupSubjectsRow = AL.MetagroupSubjects.FindByCT2(myCT2) 'Выбор строки из таблицы MetagroupSubjects
        'привязка предмета делает изменения в MetagroupSubjects
        If IsNothing(Row) Then 'Если нет, то вставляем строку
            AL.MetagroupSubjects.Rows.Add({myCT2, myCP, Me.Left * 100 / (HorisontalStep * 20), (Me.Top - MinimumOfTop) / (VerticalStep * 4), Me.Width * 100 / (HorisontalStep * 20)})
            ' A default 1-hour record is created only when the working day setting is the first
            ' day of the year; it runs one year minus a day, so a start on the year's first day
            ' ends on its last day.
            If My.Settings.DayOn = FirstDayOfTheYear() Then
                Dim Rw2 As AllLists.MetagroupHoursRow = AL.MetagroupHours.NewMetagroupHoursRow
                Rw2.CT2 = myCT2
                Rw2.H = 1.0
                Rw2.DayOn = My.Settings.DayOn
                Rw2.DayOff = Rw2.DayOn.AddYears(1).AddDays(-1)
                AL.MetagroupHours.Rows.Add(Rw2)

                Hours.Text = "1.00"
                Me.Height = Val(Replace(Hours.Text, ",", ".")) * 4 * VerticalStep
            Else
                Hours.Text = "часы?"
            End If
        Else
            ' An existing row keeps its coordinates; only the subject code changes.
            Row.CP = myCP 'То есть предмет "заменяется" другим предметом.
        End If



    End Sub

    ''' <summary>
    ''' Teachers can be assigned only after a subject exists; after the dialog closes, the label is
    ''' rebuilt from the rows current for the active date.
    ''' </summary>
    Private Sub FIO_MouseClick(sender As Object, e As MouseEventArgs) Handles FIO.MouseClick
        If ThereIsSubject() = True Then
            Dim LF As New ListForm
            LF.InitListOfTeachers(myCT2)
            LF.Text = Subject.Text & ". Назначение учителей"
            LF.ShowDialog()
            LF.Dispose()
            Dim AL As AllLists = ParentAllLists()
            Dim MGT As AllLists.MetaGroupTeachersRow() = AL.MetaGroupTeachers.Select("CT2 =" & myCT2 & " AND " & CurrentDateFilter())
            If MGT.Length = 0 Then
                FIO.Text = "Учитель"
            ElseIf MGT.Length = 1 Then
                Dim Tarif As AllLists.Tarif1Row = AL.Tarif1.FindByCT1(MGT(0).CT1)
                If IsNothing(Tarif) Then
                    FIO.Text = "ПОТЕРЯЛСЯ УЧИТЕЛЬ!"
                Else
                    FIO.Text = Tarif.FIO
                End If
            Else
                FIO.Text = "БОЛЬШЕ ОДНОГО УЧИТЕЛЯ!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guards the edit dialogs: myCP = 0 means no subject yet, and the user is told so.
    ''' </summary>
    Private Function ThereIsSubject() As Boolean
        If myCP > 0 Then
            Return True
        Else
            MsgBox("Сначала нужно назначить предмет", MsgBoxStyle.Information, My.Settings.ProjectNick)
            Return False
        End If
    End Function

    Private Sub NC_MouseClick(sender As Object, e As MouseEventArgs) Handles NC.MouseClick
        If ThereIsSubject() = True Then
            Dim LF As New ListForm
            LF.InitListOfNC(myCT2)
            LF.Text = Subject.Text & ". Назначение наполняемости"
            LF.ShowDialog()
            LF.Dispose()
            Dim AL As AllLists = ParentAllLists()
            Dim MGT As AllLists.MetagroupNCRow() = AL.MetagroupNC.Select("CT2 =" & myCT2 & " AND " & CurrentDateFilter())
            If MGT.Length = 0 Then
                NC.Text = "Дети"
            ElseIf MGT.Length = 1 Then
                ' Shows the three fill counts as NC/NC1/NC2.
                NC.Text = MGT(0).NC & "/" & MGT(0).NC1 & "/" & MGT(0).NC2
            Else
                NC.Text = "ОШИБКА ДАННЫХ!"
            End If
        End If
    End Sub

    Private Sub Hours_MouseClick(sender As Object, e As MouseEventArgs) Handles Hours.MouseClick
        If ThereIsSubject() = True Then
            Dim LF As New ListForm
            LF.InitListOfHours(myCT2)
            LF.Text = Subject.Text & ". Недельная нагрузка"
            LF.ShowDialog()
            LF.Dispose()
            Dim AL As AllLists = ParentAllLists()
            Dim MGT As AllLists.MetagroupHoursRow() = AL.MetagroupHours.Select("CT2 =" & myCT2 & " AND " & CurrentDateFilter())
            ' With no current record the label shows 0.00 while the height is left as it was.
            If MGT.Length = 0 Then
                Hours.Text = "0.00"
            ElseIf MGT.Length = 1 Then
                Hours.Text = Format(MGT(0).H, "0.00")
                Me.Height = Val(Replace(Hours.Text, ",", ".")) * 4 * VerticalStep
            Else
                Hours.Text = "ОШИБКА ДАННЫХ!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Grid-to-data conversion: X = Left*100/(HorisontalStep*20), so with step 5 X equals Left, and
    ''' with step 10 Left 70 gives 35; Y counts hours below MinimumOfTop, e.g. Top 62, MinTop 22,
    ''' step 10 -&gt; 40/40 = 1; W converts like X.
    ''' </summary>
    Sub SendMyCoordinatesToDataBase()
        Dim AL As AllLists = ParentAllLists()
        Dim MGS As AllLists.MetagroupSubjectsRow = AL.MetagroupSubjects.FindByCT2(myCT2)
        If Not IsNothing(MGS) Then 'Координаты сохраняются только для метагруппы, у которой уже есть строка в MetagroupSubjects
            MGS.X = Me.Left * 100 / (HorisontalStep * 20)
            MGS.Y = (Me.Top - MinimumOfTop) / (VerticalStep * 4)
            MGS.W = Me.Width * 100 / (HorisontalStep * 20)
        End If
    End Sub

    ''' <summary>
    ''' Returns the data of the first open form named "FamilyMaster"; without it a new AllLists is
    ''' returned, so edits made through it do not reach the form's data.
    ''' </summary>
    Private Function ParentAllLists() As AllLists
        For Each frm As Form In Application.OpenForms
            If frm.Name = "FamilyMaster" Then
                Dim FM As FamilyMaster = frm
                Return FM.AllLists
            End If
        Next
        Return New AllLists
    End Function

    ''' <summary>
    ''' Hands the toggled selection to FamilyMaster.MarkSelectedControls by code; nothing happens if
    ''' that form is not open.
    ''' </summary>
    Private Sub CallParantMarkSelectedControls()
        For Each frm As Form In Application.OpenForms
            If frm.Name = "FamilyMaster" Then
                Dim FM As FamilyMaster = frm
                FM.MarkSelectedControls(Me.myCT2)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Colors the bottom and right strips, which act as the block's visible border, to show
    ''' IsSelected.
    ''' </summary>
    Sub SetSelectedStyle()
        If IsSelected = True Then
            BottomLabel.BackColor = SelectedBorderColor
            RightLabel.BackColor = SelectedBorderColor
        Else
            BottomLabel.BackColor = SystemColors.Control
            RightLabel.BackColor = SystemColors.Control
        End If
    End Sub

    ''' <summary>
    ''' Clicks on either border strip toggle selection the same way as a click on the right part of
    ''' the header.
    ''' </summary>
    Private Sub BottomLabel_MouseClick(sender As Object, e As MouseEventArgs) Handles BottomLabel.MouseClick
        IsSelected = Not IsSelected
        CallParantMarkSelectedControls()
    End Sub

    Private Sub RightLabel_MouseClick(sender As Object, e As MouseEventArgs) Handles RightLabel.MouseClick
        IsSelected = Not IsSelected
        CallParantMarkSelectedControls()
    End Sub


End Class
