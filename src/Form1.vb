''' <summary>
''' Demonstrates grid long multiplication for two numbers of up to four digits, each typed one digit
''' per box along the side and the top. Set Values joins the digit boxes into the two whole numbers.
''' Calculate turns each digit box into its place value, fills the sixteen grid cells with every
''' side-by-top product and sums them into the grand total. Set Values must run before Calculate,
''' because Calculate rewrites the digit boxes. Reset and Tidy Up clear boxes across the form.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' The digits are joined as strings, so 1, 2, 3 and 4 become "1234", and an empty box is simply
    ''' skipped.
    ''' </summary>
    Private Sub btnSetValues_Click(sender As Object, e As EventArgs) Handles btnSetValues.Click
        'Set the values for the side numbers
        txtSideNumber.Text = txtSideThousands.Text & txtSideHundreds.Text & txtSideTens.Text & txtSideUnits.Text
        'Set the values for the top numbers
        txtTopNumber.Text = txtTopThousands.Text & txtTopHundreds.Text & txtTopTens.Text & txtTopUnits.Text

    End Sub

    Private Sub btnResetAllBoxes_Click(sender As Object, e As EventArgs) Handles btnResetAllBoxes.Click

        ' Only controls placed directly on the form are visited, so a text box inside a container
        ' keeps its text.
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next

    End Sub

    ''' <summary>
    ''' Val reads empty or non-numeric text as 0, so a blank digit box adds nothing. For example, 23
    ''' × 45 gives side 20 and 3 and top 40 and 5, then cells 800, 100, 120 and 15, for a grand
    ''' total of 1035.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click

        'Multiply out sides numbers
        txtSideThousands.Text = Val(txtSideThousands.Text) * 1000
        txtSideHundreds.Text = Val(txtSideHundreds.Text) * 100
        txtSideTens.Text = Val(txtSideTens.Text) * 10
        txtSideUnits.Text = Val(txtSideUnits.Text) * 1

        'Multiply out top numbers
        txtTopThousands.Text = Val(txtTopThousands.Text) * 1000
        txtTopHundreds.Text = Val(txtTopHundreds.Text) * 100
        txtTopTens.Text = Val(txtTopTens.Text) * 10
        txtTopUnits.Text = Val(txtTopUnits.Text) * 1

        '1. thousand x thousand row
        txt1000x1000.Text = Val(txtSideThousands.Text) * Val(txtTopThousands.Text)
        txt1000x100.Text = Val(txtSideThousands.Text) * Val(txtTopHundreds.Text)
        txt1000x10.Text = Val(txtSideThousands.Text) * Val(txtTopTens.Text)
        txt1000x1.Text = Val(txtSideThousands.Text) * Val(txtTopUnits.Text)

        '2. hundred x X row
        txt100x1000.Text = Val(txtSideHundreds.Text) * Val(txtTopThousands.Text)
        txt100x100.Text = Val(txtSideHundreds.Text) * Val(txtTopHundreds.Text)
        txt100x10.Text = Val(txtSideHundreds.Text) * Val(txtTopTens.Text)
        txt100x1.Text = Val(txtSideHundreds.Text) * Val(txtTopUnits.Text)

        '3 tens x X row
        txt10x1000.Text = Val(txtSideTens.Text) * Val(txtTopThousands.Text)
        txt10x100.Text = Val(txtSideTens.Text) * Val(txtTopHundreds.Text)
        ' Each cell reads the digit boxes after they were rewritten above, so a side tens of 2
        ' (now 20) times a top tens of 4 (now 40) gives 800.
        txt10x10.Text = Val(txtSideTens.Text) * Val(txtTopTens.Text)
        txt10x1.Text = Val(txtSideTens.Text) * Val(txtTopUnits.Text)

        '4 units x X row
        txt1x1000.Text = Val(txtSideUnits.Text) * Val(txtTopThousands.Text)
        txt1x100.Text = Val(txtSideUnits.Text) * Val(txtTopHundreds.Text)
        txt1x10.Text = Val(txtSideUnits.Text) * Val(txtTopTens.Text)
        txt1x1.Text = Val(txtSideUnits.Text) * Val(txtTopUnits.Text)

        'Sum the grid and enter total in grand total box
        txtGrandTotal.Text = Val(txt1000x1000.Text) + Val(txt1000x100.Text) + Val(txt1000x10.Text) + Val(txt1000x1.Text) + Val(txt100x1000.Text) + Val(txt100x100.Text) + Val(txt100x10.Text) + Val(txt100x1.Text) + Val(txt10x1000.Text) + Val(txt10x100.Text) + Val(txt10x10.Text) + Val(txt10x1.Text) + Val(txt1x1000.Text) + Val(txt1x100.Text) + Val(txt1x10.Text) + Val(txt1x1.Text)
    End Sub

    ''' <summary>
    ''' End stops the application at once, and form closing events do not run.
    ''' </summary>
    Private Sub btnQuit_Click(sender As Object, e As EventArgs) Handles btnQuit.Click
        End
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        End

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("A small application to demonstrate the GRID method of Long Multiplication" & vbCrLf & vbCr & "by Alex Sample", MsgBoxStyle.Information, "LMGrid - GRID Method for Long Multiplication")

    End Sub

    Private Sub btnTidyUpAnswer_Click(sender As Object, e As EventArgs) Handles btnTidyUpAnswer.Click

        'Remove answer grid zero values
        For Each c As Control In Me.Controls
            ' Only white boxes whose text is exactly "0" are cleared, so "00" or a zero in a box
            ' of another colour stays.
            If TypeOf c Is TextBox And c.BackColor = Color.White And c.Text = "0" Then
                c.Text = ""
            End If
        Next

    End Sub

End Class
