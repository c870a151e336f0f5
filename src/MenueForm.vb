' Sets up the program's main menu: the form sizes itself to nearly fill the primary screen, shows
' the open date from settings in its title, and builds a two-level tree of sections. The tree and
' the click handler are linked only by node Name strings. Each click on a named node opens the
' matching dialog modally and disposes it on return, so only one dialog at a time runs over the
' menu. The exit button closes the menu with an Abort result.
Imports System.Drawing.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class MenueForm

    Private Sub MenueForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The date comes from My.Settings.DayOn, formatted as day, full month name and year in the
        ' current culture.
        Me.Text = "База данных открыта на " & Format(My.Settings.DayOn, "dd MMMM yyyy")
        Dim SirWindow As Int32
        Dim VisWindow As Int32
        ' On a 1920x1080 screen this gives a client area of 1900x1000; borders and caption are
        ' added outside it, so the whole window is somewhat larger.
        SirWindow = Screen.PrimaryScreen.Bounds.Width - 20
        VisWindow = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(SirWindow, VisWindow)
        Dim Ind1Hi As Integer = Me.PictureBox1.Height * 2 / 3

        ' Fixes the second column at two thirds of PictureBox1's height, for example 150 pixels
        ' giving a 100-pixel column.
        Me.TableLayoutPanel1.ColumnStyles(1) = New ColumnStyle(SizeType.Absolute, PictureBox1.Height * 2 / 3)

        Dim SizeLvl1 As Integer = 24
        Dim SizeLvl2 As Integer = 18
        Dim FontName As String = "Microsoft Sans Serif"
        ' The tree is rebuilt from scratch. Top-level nodes inherit the bold 24-point tree font,
        ' while each child sets its own 18-point regular NodeFont.
        TreeView1.Nodes.Clear()
        TreeView1.Font = New Font(FontName, SizeLvl1, FontStyle.Bold)

        Dim MyNode As TreeNode

        MyNode = New TreeNode
        MyNode.Text = "Общая информация"
        Dim MySubNode As TreeNode

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        ' Name is the key that TreeView1_NodeMouseClick compares against; Text is only the
        ' caption. Renaming a node means changing the matching ElseIf branch too.
        MySubNode.Name = "SchoolParts"
        MySubNode.Text = "Структурные подразделения"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "Teachers"
        MySubNode.Text = "Список сотрудников"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "SchoolGroups"
        MySubNode.Text = "Классы"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "DefaultCurricula"
        MySubNode.Text = "Настройки учебного плана по умолчанию"
        MyNode.Nodes.Add(MySubNode)

        TreeView1.Nodes.Add(MyNode)

        MyNode = New TreeNode
        MyNode.Text = "Учебный план, расстановка, дети"

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "Curricula"
        MySubNode.Text = "Учебный план + расстановка"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "SchoolGroupsNOS"
        MySubNode.Text = "Наполняемость классов в учебном году"
        MyNode.Nodes.Add(MySubNode)

        TreeView1.Nodes.Add(MyNode)

        MyNode = New TreeNode
        MyNode.Text = "Вывод на печать"

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "PintNotification"
        MySubNode.Text = "Уведомления"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "AllTeachers"
        MySubNode.Text = "Нагрузка учителей"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "KlRuks"
        MySubNode.Text = "Классные руководители"
        MyNode.Nodes.Add(MySubNode)

        MySubNode = New TreeNode
        MySubNode.NodeFont = New Font(FontName, SizeLvl2, FontStyle.Regular)
        MySubNode.Name = "PintForAcc"
        MySubNode.Text = "Выгрузка для бухгалтерии"
        MyNode.Nodes.Add(MySubNode)

        TreeView1.Nodes.Add(MyNode)

        MyNode = New TreeNode
        MyNode.Text = "Видеоинструкция"
        ' This is the only top-level node given a Name. The other section headers have none, so
        ' clicking them matches no branch and does nothing.
        MyNode.Name = "MyVideo"
        TreeView1.Nodes.Add(MyNode)

        ' All sections start expanded, so every leaf is visible without extra clicks.
        TreeView1.ExpandAll()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The program ends: StartForm closes itself when this menu returns Abort, since closing only
        ' this menu would leave it open.
        Me.DialogResult = DialogResult.Abort
        Me.Close()
    End Sub

    ''' <summary>
    ''' Dispatch is by exact, case-sensitive comparison of e.Node.Name. A click on a node whose name
    ''' matches no branch is ignored.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        If e.Node.Name = "ChooseDate" Then
            'Выбор даты на которую открывается база

        ElseIf e.Node.Name = "SchoolParts" Then
            'Список подразделений
            Dim agM As New SchoolPartsForm
            ' Each branch follows the same order: create the form, call InitMe, show it modally,
            ' then Dispose. ShowDialog blocks the menu until the dialog closes, and a form shown
            ' that way is not disposed on close, hence the explicit call.
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "Teachers" Then
            'Список сотрудников на дату
            Dim agM As New Tarif1Form
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "SchoolGroups" Then
            'Список классов
            Dim agM As New SchoolGroupsForm
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "DefaultCurricula" Then
            ' This branch shows SetDefaultCur without calling InitMe first.
            Dim agM As New SetDefaultCur
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "Curricula" Then
            Dim agM As New CurriculaForm
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "SchoolGroupsNOS" Then
            Dim agM As New NumberOfStudentsForm
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "PintNotification" Then
            Dim agM As New NotificationForm
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "PintForAcc" Then
            'печать финотчета
            Dim agM As New AccountantDepartmentForm
            ' Both print branches use AccountantDepartmentForm. The only difference between them
            ' is MyRegime, set before the form is shown: 1 here for the accounting export.
            agM.MyRegime = 1
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "AllTeachers" Then
            'Нагрузка учителей для методиста
            Dim agM As New AccountantDepartmentForm
            ' 2 here for teachers' workload.
            agM.MyRegime = 2
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "KlRuks" Then
            'Вывод на печать классных руководителей на дату
            Dim agM As New PrintKlRukForm
            agM.InitMe()
            agM.ShowDialog()
            agM.Dispose()
        ElseIf e.Node.Name = "MyVideo" Then
            ' Unlike the other branches, this one opens the instruction link through OpenLink
            ' instead of showing a dialog.
            OpenLink("https://video.example/instruction")
        End If
    End Sub
End Class
