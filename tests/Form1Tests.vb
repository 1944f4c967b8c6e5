Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the real Form1, shown as the program shows it, the way a user works it.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly calculator As New Form1

    ''' <summary>
    ''' Showing the form and then letting it handle its pending window messages means each test
    ''' starts from the form as it looks on screen before anything is clicked.
    ''' </summary>
    Public Sub New()
        calculator.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing here ends each test, so no form from one test is left open for the next.
        calculator.Close()
    End Sub

    'Answers the question with Yes (even) or No, then types the two loads.
    Private Sub Enter(ByVal even As Boolean, ByVal first As String, ByVal second As String)
        ' Each mode button is clicked before its boxes are typed into, because picking a mode
        ' empties the boxes it uses, as the switching test shows.
        If even Then
            calculator.Even.PerformClick()
            calculator.loadkg.Text = first
            calculator.attach.Text = second
        Else
            calculator.uneven.PerformClick()
            calculator.load1.Text = first
            calculator.load2.Text = second
        End If
    End Sub

    'Clicks Calculate and closes the message box that it opens; returns whether one opened.
    Private Function CalculateClosingMsgBox() As Boolean
        Dim opened As Boolean = False
        ' Clicking Calculate blocks while a modal box is open, so this form timer's ticks fire
        ' inside that box's message loop every 200 ms and close any form other than the
        ' calculator. If nothing opens, the click returns, the timer is disposed and opened stays
        ' False.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open IsNot calculator Then
                                           ' Stopping first keeps a later tick from closing
                                           ' another form.
                                           timer.Stop()
                                           opened = True
                                           open.Close()
                                           ' Closing a form changes Application.OpenForms, so the
                                           ' loop must not go on walking it.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        calculator.Button1.PerformClick()
        timer.Dispose()
        Return opened
    End Function

    Private Function Shown() As String
        ' Builds the names of the visible controls placed directly on the form, sorted and joined
        ' by spaces, so a whole layout can be compared as one string.
        Return String.Join(" ", From c As Control In calculator.Controls Where c.Visible Select c.Name Order By Name)
    End Function

    ''' <summary>
    ''' With neither Yes nor No picked, only the question, the Calculate button and these labels and
    ''' picture show.
    ''' </summary>
    Private Const StartState As String = "Button1 Even Label3 Label4 PictureBox3 uneven"

    <Fact>
    Public Sub StartShowsTitleWithVersionAndOnlyTheQuestion()
        ' The title carries the assembly version between fixed text.
        Assert.Equal("COP008 Tandem Lift Calculator - v" & GetType(Form1).Assembly.GetName().Version.ToString & "  -  ", calculator.Text)
        Assert.Equal(StartState, Shown())
        Assert.Equal("", calculator.Label4.Text)
    End Sub

    <Fact>
    Public Sub EvenLoadGivesThreeQuartersOfLoadPlusAttachment()
        ' For the even case the total is 20 + 2 = 22t, and three quarters of it, 0.75 × 22 =
        ' 16.5t, is shown for each machine.
        Enter(True, "20", "2")
        calculator.Button1.PerformClick()
        Assert.Equal("Total Load = 22t", calculator.total.Text)
        Assert.Equal("16.5t", calculator.swl1.Text)
        Assert.Equal("16.5t", calculator.swl2.Text)
        Assert.True(calculator.swl1.Visible And calculator.swl2.Visible And calculator.total.Visible)
    End Sub

    <Theory>
    <InlineData("12", "8", "18t")>
    <InlineData("8", "12", "18t")>
    <InlineData("10", "10", "15t")>
    <InlineData("12t", "8", "18t")>
    Public Sub UnevenLoadGivesHeavierSidePlusHalf(ByVal machineA As String, ByVal machineB As String, ByVal target As String)
        ' Every row has a total of 20t, and the target is the heavier side plus half of it: 12 + 6
        ' = 18t and 10 + 5 = 15t. A trailing "t" on the input gives the same result.
        Enter(False, machineA, machineB)
        calculator.Button1.PerformClick()
        Assert.Equal(target, calculator.swl1.Text)
        Assert.Equal(target, calculator.swl2.Text)
        Assert.Equal("Total Load = 20t", calculator.total2.Text)
        Assert.EndsWith("section 1.6, the target S.W.L. per machine = " & target, calculator.Target.Text)
        Assert.True(calculator.swl1.Visible And calculator.swl2.Visible And calculator.Target.Visible)
    End Sub

    <Fact>
    Public Sub ClearGoesBackToTheStart()
        Enter(True, "20", "2")
        calculator.Button1.PerformClick()
        calculator.Button2.PerformClick()
        Assert.Equal(StartState, Shown())
        Assert.False(calculator.Even.Checked Or calculator.uneven.Checked)
        Assert.Equal("", calculator.loadkg.Text & calculator.attach.Text & calculator.swl1.Text & calculator.total.Text)
    End Sub

    <Fact>
    Public Sub SwitchingModeClearsTheOtherModesInputsAndResults()
        ' After a calculation, switching mode must empty the old mode's boxes and results and show
        ' only the new mode's inputs.
        Enter(True, "20", "2")
        calculator.Button1.PerformClick()
        calculator.uneven.PerformClick()
        Assert.Equal("", calculator.loadkg.Text & calculator.attach.Text & calculator.swl1.Text)
        Assert.Equal("Button1 Even Label3 Label4 Label7 Label8 Label9 load1 load2 PictureBox2 PictureBox3 uneven", Shown())
        calculator.load1.Text = "12"
        calculator.load2.Text = "8"
        calculator.Button1.PerformClick()
        calculator.Even.PerformClick()
        Assert.Equal("", calculator.load1.Text & calculator.load2.Text & calculator.swl1.Text & calculator.swl2.Text)
        Assert.Equal("attach Button1 Even Label1 Label2 Label3 Label4 Label9 loadkg PictureBox1 PictureBox3 uneven", Shown())
    End Sub

    <Theory>
    <InlineData(True, "40", "0")>
    <InlineData(False, "25", "15")>
    Public Sub FortyTonnesIsRefusedWithNoResult(ByVal even As Boolean, ByVal first As String, ByVal second As String)
        ' A total of 40t, whether 40 + 0 or 25 + 15, opens a box and shows no result, but Clear
        ' stays on screen.
        Enter(even, first, second)
        Assert.True(CalculateClosingMsgBox())
        Assert.False(calculator.swl1.Visible Or calculator.swl2.Visible Or calculator.Label10.Visible)
        Assert.True(calculator.Button2.Visible)
    End Sub

    <Theory>
    <InlineData(True, "", "2")>
    <InlineData(True, "20", "")>
    <InlineData(False, "", "8")>
    <InlineData(False, "12", "")>
    Public Sub EmptyFieldIsAskedForAndCalculateStaysOffered(ByVal even As Boolean, ByVal first As String, ByVal second As String)
        ' A missing load opens a box and leaves Calculate offered, with neither a result nor Clear
        ' shown.
        Enter(even, first, second)
        Assert.True(CalculateClosingMsgBox())
        Assert.False(calculator.swl1.Visible Or calculator.Button2.Visible)
        Assert.True(calculator.Button1.Visible)
    End Sub

    <Fact>
    Public Sub CalculateWithNeitherYesNorNoOnlyAsks()
        ' Calculate before answering the question only opens a box, and the start layout is
        ' unchanged.
        Assert.True(CalculateClosingMsgBox())
        Assert.Equal(StartState, Shown())
    End Sub

End Class
