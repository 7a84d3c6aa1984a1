Imports CF_Ftn_Calculator

'Drives a real mainform, shown as the program shows it, through each job of its buttons and menus.
Public Class MainformTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test drives its own fresh
    ''' form and disposes it afterwards.
    ''' </summary>
    Private ReadOnly form As New mainform()
    ''' <summary>
    ''' These are the nine output boxes, in the same order as the expected values in the first
    ''' theory.
    ''' </summary>
    Private ReadOnly results As String() = {"txtPivot", "txtR1", "txtR2", "txtR3", "txtS1", "txtS2", "txtS3", "txtPivotHigh", "txtPivotLow"}

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Searches nested containers too and takes the first match. A missing name throws, because the
    ''' found array is empty.
    ''' </summary>
    Private Function Box(ByVal name As String) As TextBox
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    'Types the prices, presses Calculate and returns the text of the message box it shows, or Nothing.
    Private Function Calculate(ByVal open As String, ByVal high As String, ByVal low As String, ByVal close As String) As String
        Box("txtOpen").Text = open
        Box("txtHigh").Text = high
        Box("txtLow").Text = low
        Box("txtClose").Text = close
        Dim shown As String = Nothing
        ' PerformClick runs synchronously. A modal message box runs its own message loop, which
        ' lets this timer tick, read the text and close the box so the click can return. If no box
        ' appears, the timer is disposed before it ever ticks and shown stays Nothing.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The Modal flag picks out the message box among the
                                       ' process-wide open forms.
                                       Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If box Is Nothing Then Return
                                       'Mono's message box is a form that keeps its text in the field msgbox_text.
                                       shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
                                       box.Close()
                                   End Sub
            timer.Start()
            CType(form.Controls.Find("btnCalculate", True)(0), Button).PerformClick()
        End Using
        Return shown
    End Function

    Private Sub ClickMenu(ByVal menu As String, ByVal item As String)
        Dim strip As MenuStrip = CType(form.Controls.Find("MenuStrip1", True)(0), MenuStrip)
        CType(strip.Items(menu), ToolStripMenuItem).DropDownItems(item).PerformClick()
    End Sub

    <Theory>
    <InlineData("9.50", "9.50", "7.50")>
    <InlineData("8.50", "10.50", "8.50")>
    <InlineData("9.00", "10.00", "8.00")>
    Public Sub CalculateGivesThePivotLevelsAndThePivotHighLowOfEachCloseAgainstOpen(ByVal open As String, ByVal pivotHigh As String, ByVal pivotLow As String)
        ' With high 10, low 8 and close 9, the pivot is (10+8+9)/3=9, R1=2·9−8=10, S1=2·9−10=8,
        ' R2=9+2=11, S2=9−2=7, R3=12 and S3=6. The three opens put the close below, above and
        ' equal to the open.
        Assert.Null(Calculate(open, "10.00", "8.00", "9.00"))
        Assert.Equal({"9.00", "10.00", "11.00", "12.00", "8.00", "7.00", "6.00", pivotHigh, pivotLow}, results.Select(Function(name) Box(name).Text))
    End Sub

    <Fact>
    Public Sub CalculateCountsTheDecimalsOfAnOpenWrittenWithALeadingPoint()
        ' Here (0.30+0.20+0.28)/3=0.26, written with the two decimals of the inputs.
        Assert.Null(Calculate(".25", ".30", ".20", ".28"))
        Assert.Equal("0.26", Box("txtPivot").Text)
    End Sub

    <Theory>
    <InlineData("9.50", "", "1 or more data entry boxes contain an invalid value")>
    <InlineData("7.50", "8.00", "Day's LOW cannot be greater than Day's OPEN")>
    <InlineData("9.5", "8.00", "Please use at least 2 decimal places in your price")>
    Public Sub CalculateRefusesBadPricesWithItsMessageAndWritesNoResult(ByVal open As String, ByVal low As String, ByVal message As String)
        ' The cases are an empty low, a low of 8.00 above the open of 7.50, and an open with only
        ' one decimal.
        Assert.Equal(message, Calculate(open, "10.00", low, "9.00"))
        Assert.All(results, Sub(name) Assert.Equal("", Box(name).Text))
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryBox()
        ' This fills the result boxes first, so that clearing has something to empty.
        Calculate("9.50", "10.00", "8.00", "9.00")
        CType(form.Controls.Find("btnClear", True)(0), Button).PerformClick()
        Assert.All(results.Concat({"txtOpen", "txtHigh", "txtLow", "txtClose"}), Sub(name) Assert.Equal("", Box(name).Text))
    End Sub

    <Fact>
    Public Sub FileExitClosesTheMainWindow()
        ClickMenu("FileToolStripMenuItem", "ExitToolStripMenuItem")
        Assert.True(form.IsDisposed)
    End Sub

    <Theory>
    <InlineData("AboutToolStripMenuItem", GetType(About))>
    <InlineData("PDFHelpToolStripMenuItem", GetType(help))>
    <InlineData("LicenseToolStripMenuItem", GetType(license))>
    Public Sub HelpMenuOpensItsWindow(ByVal item As String, ByVal window As Type)
        ClickMenu("HelpToolStripMenuItem", item)
        ' Single fails if the click opened no window of that type or more than one.
        Dim opened As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is window)
        Assert.True(opened.Visible)
        ' OpenForms is shared by the whole process, so a window left open would break the Single
        ' lookup in later tests.
        opened.Close()
    End Sub
End Class
