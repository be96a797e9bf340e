' Each job of the main window, run through the real Form1 as a user clicks it.
Public Class Form1Tests

    ''' <summary>
    ''' Showing the form creates its controls and makes them live; each test starts here and
    ''' disposes the form through Using.
    ''' </summary>
    Private Shared Function Opened() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Fills the four top and four side digit boxes from thousands down to units, so both arrays
    ''' need at least four items.
    ''' </summary>
    Private Shared Function Entered(topDigits As String(), sideDigits As String()) As Form1
        Dim form As Form1 = Opened()
        For i As Integer = 0 To 3
            form.Controls(Top(i)).Text = topDigits(i)
            form.Controls(Side(i)).Text = sideDigits(i)
        Next
        Return form
    End Function

    ''' <summary>
    ''' Top, Side and Places share one index order, with 0 for thousands and 3 for units, so the
    ''' same index picks matching boxes and place values.
    ''' </summary>
    Private Shared ReadOnly Top As String() = {"txtTopThousands", "txtTopHundreds", "txtTopTens", "txtTopUnits"}
    Private Shared ReadOnly Side As String() = {"txtSideThousands", "txtSideHundreds", "txtSideTens", "txtSideUnits"}
    Private Shared ReadOnly Places As String() = {"1000", "100", "10", "1"}

    ''' <summary>
    ''' Looks up the button by name and casts it, so a wrong name or a control that is not a Button
    ''' fails the test.
    ''' </summary>
    Private Shared Sub Click(form As Form1, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub OpensWithItsResources()
        Using form = Opened()
            Assert.Equal("Grid Method for Long Multiplication", form.Text)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub SetJoinsTheDigitsAndDropsAnEmptyBox()
        ' The empty hundreds box is left out rather than read as zero, so 1, blank, 3, 4 joins to
        ' 134.
        Using form = Entered({"1", "", "3", "4"}, {"5", "6", "7", "8"})
            Click(form, "btnSetValues")
            Assert.Equal("134", form.Controls("txtTopNumber").Text)
            Assert.Equal("5678", form.Controls("txtSideNumber").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GoFillsEachCellWithItsProductAndSumsTheGrid()
        Using form = Entered({"1", "2", "3", "4"}, {"5", "6", "7", "8"})
            Click(form, "btnSetValues")
            Click(form, "btnCalculate")
            ' 1234 × 5678 = 7006652; after Go, each digit box shows its place value, so 2 in
            ' hundreds becomes 200.
            Assert.Equal("7006652", form.Controls("txtGrandTotal").Text)
            Assert.Equal("200", form.Controls("txtTopHundreds").Text)
            Dim topValues As Integer() = {1000, 200, 30, 4}
            Dim sideValues As Integer() = {5000, 600, 70, 8}
            For row As Integer = 0 To 3
                For column As Integer = 0 To 3
                    ' Cells are named txt{side place}x{top place}; row 1, column 2 gives
                    ' txt100x10, expected 600 × 30 = 18000.
                    Dim cell As String = "txt" & Places(row) & "x" & Places(column)
                    Assert.Equal(CStr(sideValues(row) * topValues(column)), form.Controls(cell).Text)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TidyUpBlanksOnlyTheZeroGridCells()
        Using form = Entered({"1", "0", "3", "4"}, {"5", "6", "7", "8"})
            ' Go runs here without Set being clicked first.
            Click(form, "btnCalculate")
            Click(form, "btnTidyUpAnswer")
            ' 5000 × 0 = 0 is blanked, while the hundreds digit box keeps 0 and 1034 × 5678 =
            ' 5871052 stays as the total.
            Assert.Equal("", form.Controls("txt1000x100").Text)
            Assert.Equal("5000000", form.Controls("txt1000x1000").Text)
            Assert.Equal("0", form.Controls("txtTopHundreds").Text)
            Assert.Equal("5871052", form.Controls("txtGrandTotal").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetBlanksEveryTextBox()
        Using form = Entered({"1", "2", "3", "4"}, {"5", "6", "7", "8"})
            Click(form, "btnCalculate")
            Click(form, "btnResetAllBoxes")
            ' Only controls placed directly on the form are checked, not those inside containers.
            For Each c As Control In form.Controls
                If TypeOf c Is TextBox Then Assert.Equal("", c.Text)
            Next
        End Using
    End Sub

End Class
