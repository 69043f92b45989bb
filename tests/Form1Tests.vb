' Drives Form1 through its own controls, found by name, as a user would.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and calls Dispose after it, so every
    ''' test gets a fresh form. Caption and Message hold what the last message box showed, or
    ''' Nothing if none opened.
    ''' </summary>
    Private ReadOnly Window As New Enclosure_Builder.Form1()
    Private Caption, Message As String

    Public Sub New()
        ' Showing the form is what raises Load. Before that, Visible reads False for every
        ' control, so the Visible checks would fail.
        Window.Show() ' Form1_Load runs the reset
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
    End Sub

    ''' <summary>
    ''' Searches all nested containers and returns the first control with that name. A name that
    ''' matches nothing throws IndexOutOfRangeException instead of returning Nothing.
    ''' </summary>
    Private Function Ctl(ByVal name As String) As Control
        Return Window.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Checking one radio button unchecks the others in its container, which is how the tests
    ''' switch style, count and thickness.
    ''' </summary>
    Private Sub Check(ByVal name As String)
        CType(Ctl(name), RadioButton).Checked = True
    End Sub

    ''' <summary>
    ''' Takes name and text pairs. An odd count makes pairs(i + 1) go out of range. Setting Text
    ''' directly does not move focus.
    ''' </summary>
    Private Sub Enter(ByVal ParamArray pairs() As String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Ctl(pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    ' Clicks a button; a message box it opens is read and closed by a timer.
    Private Function Click(ByVal name As String) As String
        ' Both are cleared first, so a click that opens no box leaves them Nothing.
        Caption = Nothing
        Message = Nothing
        ' A WinForms Timer ticks on the UI thread, and that thread keeps pumping messages while a
        ' modal box is open, so this handler runs during PerformClick.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' Any open form other than the one under test is taken as the
                                    ' message box. Only the first one found is read and closed.
                                    For Each f As Form In Application.OpenForms
                                        If f IsNot Window Then
                                            Caption = f.Text
                                            ' Mono's message box keeps its text in this field.
                                            Message = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f))
                                            f.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        ' The timer is started before the click because PerformClick does not return until the
        ' modal box is closed.
        closer.Start()
        CType(Ctl(name), Button).PerformClick()
        ' Disposed once the click returns, so a later tick cannot close a box opened by another
        ' call.
        closer.Dispose()
        ' Returning the result label lets tests compare volumes directly. It is empty when the
        ' calculation was refused.
        Return Ctl("lblVolume").Text
    End Function

    <Fact>
    Public Sub StartShowsTheDefaults()
        Assert.Equal("Subwoofer Enclosure Builder", Window.Text)
        Assert.True(CType(Ctl("rbSingle"), RadioButton).Checked)
        Assert.True(CType(Ctl("rbSquare"), RadioButton).Checked)
        Assert.True(CType(Ctl("rbHalf"), RadioButton).Checked)
        Assert.True(Ctl("txtDepth").Visible)
        ' Or here evaluates both sides, and the assertion needs both boxes hidden.
        Assert.False(Ctl("txtD1").Visible Or Ctl("txtD2").Visible)
        Assert.Equal("", Ctl("lblVolume").Text)
        Assert.NotNull(Window.Icon)
        Assert.NotNull(CType(Ctl("PictureBox1"), PictureBox).Image)
    End Sub

    <Theory>
    <InlineData("rbHalf", "1.57")>
    <InlineData("rbFiveeighth", "1.49")>
    <InlineData("rbThreequarters", "1.41")>
    Public Sub SquareVolumeTakesOffTheThickness(ByVal thickness As String, ByVal expected As String)
        Check(thickness)
        Enter("txtHeight", "12", "txtWidth", "20", "txtDepth", "14")
        ' The outer sizes are the same in every row, so the expected text changes only with the
        ' checked thickness.
        Assert.Equal(expected, Click("btnCalculate"))
    End Sub

    <Fact>
    Public Sub AngledVolumeAveragesTheDepths()
        Check("rbAngled")
        Enter("txtHeight", "12", "txtWidth", "20", "txtD1", "10", "txtD2", "14")
        Assert.Equal("1.33", Click("btnCalculate"))
    End Sub

    <Fact>
    Public Sub DualHalvesTheVolume()
        Check("rbDual")
        Check("rbThreequarters")
        Enter("txtHeight", "12", "txtWidth", "20", "txtDepth", "14")
        ' The expected text is the label exactly as the form writes it, with no leading zero.
        Assert.Equal(".7", Click("btnCalculate"))
    End Sub

    ' Depth is left empty in the angled cases: only the boxes of the chosen style are checked.
    <Theory>
    <InlineData("rbSquare", "", "x", "14", "", "", "txtHeight", "Height")>
    <InlineData("rbSquare", "12", "x", "14", "", "", "txtWidth", "Width")>
    <InlineData("rbSquare", "12", "20", "", "", "", "txtDepth", "Depth")>
    <InlineData("rbAngled", "12", "20", "", "x", "14", "txtD1", "Depth1")>
    <InlineData("rbAngled", "12", "20", "", "10", "", "txtD2", "Depth2")>
    Public Sub BadInputNamesAndFocusesTheFirstBadBox(ByVal style As String, ByVal height As String, ByVal width As String, ByVal depth As String, ByVal d1 As String, ByVal d2 As String, ByVal bad As String, ByVal named As String)
        Check(style)
        ' Valid values first make the label show a volume, so the empty label afterwards proves
        ' the error path cleared it.
        Enter("txtHeight", "12", "txtWidth", "20", "txtDepth", "14", "txtD1", "10", "txtD2", "14")
        Assert.NotEqual("", Click("btnCalculate"))
        Enter("txtHeight", height, "txtWidth", width, "txtDepth", depth, "txtD1", d1, "txtD2", d2)
        Assert.Equal("", Click("btnCalculate"))
        Assert.Equal("Invalid Value", Caption)
        Assert.Equal(named & " must be numeric and cannot be null!", Message)
        ' Focus is compared by identity. The first row has both height and width bad, so the box
        ' reached first must win.
        Assert.Same(Ctl(bad), Window.ActiveControl)
    End Sub

    <Fact>
    Public Sub SwitchingStyleSwapsDepthBoxesAndPicture()
        Dim picture = CType(Ctl("PictureBox1"), PictureBox)
        Check("rbAngled")
        Assert.False(Ctl("txtDepth").Visible)
        Assert.True(Ctl("txtD1").Visible And Ctl("txtD2").Visible)
        ' Image sizes tell the two pictures apart without comparing pixels.
        Assert.Equal(New Drawing.Size(16, 8), picture.Image.Size) ' Enclosure.bmp
        Check("rbSquare")
        Assert.True(Ctl("txtDepth").Visible)
        Assert.False(Ctl("txtD1").Visible Or Ctl("txtD2").Visible)
        Assert.Equal(New Drawing.Size(8, 16), picture.Image.Size) ' Enclosure2.bmp
    End Sub

    <Fact>
    Public Sub ResetRestoresTheDefaults()
        Check("rbDual")
        Check("rbThreequarters")
        Check("rbAngled")
        Enter("txtHeight", "12", "txtWidth", "20", "txtDepth", "14", "txtD1", "10", "txtD2", "14")
        ' The result is ignored, because this click only puts text in the label for reset to
        ' clear.
        Click("btnCalculate")
        Click("btnReset")
        For Each name In {"rbSingle", "rbHalf", "rbSquare"}
            ' Passing the name means a failure reports which radio button was wrong.
            Assert.True(CType(Ctl(name), RadioButton).Checked, name)
        Next
        For Each name In {"txtHeight", "txtWidth", "txtDepth", "txtD1", "txtD2", "lblVolume"}
            Assert.Equal("", Ctl(name).Text)
        Next
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpText()
        Click("btnHelp")
        Assert.Equal("Help and Comments from the developer", Caption)
        Assert.StartsWith("Enclosure Builder v1.1.0.", Message)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' Clicked directly rather than through Click, because Click would read the label after the
        ' form has been disposed.
        CType(Ctl("btnExit"), Button).PerformClick()
        Assert.True(Window.IsDisposed)
    End Sub
End Class
