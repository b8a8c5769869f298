Imports System.Reflection
Imports CharacterRecognition_UI

' The image window jobs of NormalForm: the region and the dictionary registration.
' A person's mouse on the image is raised through the window's own OnMouseDown/OnMouseMove/OnMouseUp.
' Under Mono, ContextMenu.Show runs its own message loop until the menu closes, as a modal dialog does:
' the menu is answered from a timer while it is open, then closed as a click on one of its items closes it.
Public Class ImageWindowTests
    Private Const SubNoCommon As Integer = 10000
    Private Const SubNoDictionary As Integer = 14096

    ''' <summary>Raises a mouse event of the control as a person's left button does.</summary>
    Private Shared Sub Mouse(target As Control, handler As String, p As Point)
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
        Application.DoEvents()
    End Sub

    Private Shared Sub Drag(window As Control, fromPoint As Point, toPoint As Point)
        Mouse(window, "OnMouseDown", fromPoint)
        Mouse(window, "OnMouseMove", toPoint)
        Mouse(window, "OnMouseUp", toPoint)
    End Sub

    Private Shared Function MenuOf(screen As NormalForm) As ContextMenu
        Return CType(GetType(NormalForm).GetProperty("menuIndex", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(screen), ContextMenu)
    End Function

    ''' <summary>Clicks the image at p. If the menu opens, answer runs while it is open, then the menu closes
    ''' (the menu's own Hide, which a click on one of its items runs). Returns whether the menu opened.
    ''' Outside an application loop Mono's timers do not tick, so the open menu is answered when its loop idles.</summary>
    Private Shared Function ClickImage(screen As NormalForm, p As Point, Optional answer As Action(Of ContextMenu) = Nothing) As Boolean
        Dim menu As ContextMenu = MenuOf(screen)
        Dim opened As Boolean = False, answered As Boolean = False
        Dim popup As EventHandler = Sub() opened = True
        Dim idle As EventHandler = Sub()
                                       Dim shown As Control = CType(GetType(Menu).GetField("Wnd", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(menu), Control)
                                       If answered OrElse shown Is Nothing OrElse Not shown.Visible Then Return
                                       answered = True
                                       Try
                                           If answer IsNot Nothing Then answer(menu)
                                       Finally
                                           GetType(ContextMenu).GetMethod("Hide", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
                                       End Try
                                   End Sub
        AddHandler menu.Popup, popup
        AddHandler Application.Idle, idle
        Try
            Dim window As Control = Find(Of Control)(screen, "imgMain")
            Mouse(window, "OnMouseDown", p)
            Mouse(window, "OnMouseUp", p)
        Finally
            RemoveHandler menu.Popup, popup
            RemoveHandler Application.Idle, idle
        End Try
        Return opened
    End Function

    ''' <summary>Runs act and answers the message box it shows with its OK button; returns "caption: text", or Nothing when none showed.</summary>
    Private Shared Function AnswerMessage(act As Action) As String
        Dim shown As String = Nothing
        AnswerDialog(act, Sub(f)
                              shown = f.Text & ": " & f.Controls("message").Text
                              Click(f, "OK")
                          End Sub)
        Return shown
    End Function

    Private Shared Function Figure(screen As NormalForm) As Integer()
        Dim data As Integer() = Nothing
        Find(Of FZ_CustomControl.FigureSetControl)(screen, "figMain").GetFigureData(data)
        Return data
    End Function

    <Fact>
    Public Sub RegionDraggedOnTheImageIsPutBackUnlessItMatchesTheStoredFigure()
        Dim screen As NormalForm = Open("normal", "figure 0 = 3 6 10 10 200 10 100 150")
        Try
            Dim window As Control = Find(Of Control)(screen, "imgMain")
            Dim fig As FZ_CustomControl.FigureSetControl = Find(Of FZ_CustomControl.FigureSetControl)(screen, "figMain")
            Assert.Equal({6, 10, 10, 200, 10, 100, 150}, Figure(screen))
            ' A rectangle (4 coordinates) differs from the stored polygon (6): put back, kind and data, with the message.
            Dim shown As String = AnswerMessage(Sub() Drag(window, New Point(20, 30), New Point(120, 90)))
            Assert.Equal("Character recognition: The region cannot be changed on this screen.", shown)
            Assert.Equal({6, 10, 10, 200, 10, 100, 150}, Figure(screen))
            Assert.Equal(3, fig.FigureKind)
        Finally
            screen.Dispose()
        End Try
        screen = Open("normal", "figure 0 = 1 4 40 30 300 120")
        Try
            ' A rectangle against a stored rectangle: the same coordinate count, kept without a message.
            Dim shown As String = AnswerMessage(Sub() Drag(Find(Of Control)(screen, "imgMain"), New Point(20, 30), New Point(120, 90)))
            Assert.Null(shown)
            Assert.Equal({4, 20, 30, 120, 90}, Figure(screen))
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DictionaryRegistrationMeasuresChoosesFromTheMenuAndRegisters()
        Dim screen As NormalForm = Open("normal", "dicUnit = 1", "registerFlag = 1", "registerCode = 12", "register = 5")
        Try
            Dim measure As Button = Find(Of Button)(screen, "btnMeasDicRegist")
            Dim register As Button = Find(Of Button)(screen, "btnRegister")
            Dim window As FZ_CustomControl.SetupImageWindow = Find(Of FZ_CustomControl.SetupImageWindow)(screen, "imgMain")
            ShowTab(screen, 4)
            Assert.True(measure.Enabled)
            Assert.False(register.Enabled)
            Assert.True(Find(Of Control)(screen, "lblMessage").Visible)

            measure.PerformClick()
            Assert.True(register.Enabled)
            Assert.False(Find(Of Control)(screen, "lblMessage").Visible)
            Assert.True(Find(Of Control)(screen, "lblMessage2").Visible)
            Assert.Equal(SubNoDictionary, window.subNo)

            ' The display is panned and zoomed: the click is stored in image coordinates.
            window.origin = New Point(100, 50)
            window.magnification = 2
            Dim checkedAtOpen As String = Nothing
            Assert.True(ClickImage(screen, New Point(300, 150),
                                   Sub(menu)
                                       checkedAtOpen = String.Join(",", From i In {0, 1} From item In menu.MenuItems(i).MenuItems.Cast(Of MenuItem)()
                                                                        Where item.Checked Select i & ":" & item.Index)
                                       menu.MenuItems(0).MenuItems(0).PerformClick()
                                   End Sub))
            Assert.Equal("0:1,1:12", checkedAtOpen)
            Assert.Equal(100.0, N("checkPositionX"))
            Assert.Equal(50.0, N("checkPositionY"))
            Assert.Equal(0.0, N("registerFlag"))

            ' Each of the 41 code items stores its own index; "register" stores 1.
            Dim codes As New List(Of Integer)
            Assert.True(ClickImage(screen, New Point(140, 70),
                                   Sub(menu)
                                       For Each item As MenuItem In menu.MenuItems(1).MenuItems
                                           item.PerformClick()
                                           codes.Add(CInt(N("registerCode")))
                                       Next
                                       menu.MenuItems(0).MenuItems(1).PerformClick()
                                   End Sub))
            Assert.Equal(Enumerable.Range(0, 41), codes)
            Assert.Equal(1.0, N("registerFlag"))
            Assert.Equal(20.0, N("checkPositionX"))
            Assert.Equal(10.0, N("checkPositionY"))

            Assert.Equal("Register: Registered characters: 5", AnswerMessage(Sub() register.PerformClick()))
            Assert.False(register.Enabled)
            Assert.True(Find(Of Control)(screen, "lblMessage").Visible)
            Assert.False(Find(Of Control)(screen, "lblMessage2").Visible)
            Assert.Equal(SubNoCommon, window.subNo)
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MenuOpensOnlyWhenArmedOnTab4WithCheckPositionZeroAndCodeInRange()
        Dim screen As NormalForm = Open("normal", "dicUnit = 1", "registerCode = 40")
        Try
            ShowTab(screen, 4)
            Assert.False(ClickImage(screen, New Point(30, 40)), "not armed")
            Assert.Equal(0.0, N("checkPositionX"))
            Find(Of Button)(screen, "btnMeasDicRegist").PerformClick()
            ShowTab(screen, 0)
            Assert.False(ClickImage(screen, New Point(30, 40)), "another tab")
            ShowTab(screen, 4)
            Find(Of Button)(screen, "btnMeasDicRegist").PerformClick()
            ' Nonzero checkPosition: the click is stored, no menu.
            Controller.SetN("checkPosition", 1)
            Assert.False(ClickImage(screen, New Point(30, 40)), "checkPosition 1")
            Assert.Equal(30.0, N("checkPositionX"))
            Assert.Equal(40.0, N("checkPositionY"))
            Controller.SetN("checkPosition", 0)
            ' registerCode must lie in 0-40.
            Assert.True(ClickImage(screen, New Point(30, 40)), "registerCode 40")
            For Each code As Integer In {41, -1}
                Controller.SetN("registerCode", code)
                Assert.False(ClickImage(screen, New Point(30, 40)), "registerCode " & code)
            Next
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RegisterFailureShowsTheErrorAndDisarms()
        Dim screen As NormalForm = Open("normal", "dicUnit = 1", "register = -1")
        Try
            ShowTab(screen, 4)
            Find(Of Button)(screen, "btnMeasDicRegist").PerformClick()
            Dim register As Button = Find(Of Button)(screen, "btnRegister")
            Assert.Equal("Character recognition: The character could not be registered.", AnswerMessage(Sub() register.PerformClick()))
            Assert.False(register.Enabled)
            Assert.True(Find(Of Control)(screen, "lblMessage").Visible)
            Assert.Equal(SubNoCommon, Find(Of FZ_CustomControl.SetupImageWindow)(screen, "imgMain").subNo)
        Finally
            screen.Dispose()
        End Try
    End Sub
End Class
