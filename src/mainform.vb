''' <summary>
''' Turns a day's open, high, low and close prices, typed into text boxes, into a pivot point with
''' three resistance and three support levels, plus a pivot high and pivot low. The calculate
''' handler parses and checks the inputs, takes its decimal precision from the Open entry, computes
''' every level and writes each one back rounded to that precision. The class fields hold the latest
''' inputs and results between clicks, but every value is recomputed on each click. The menu
''' handlers open the about, help and license forms or close this one. The clear handler empties
''' every input and output box.
''' </summary>
Public Class mainform

    ''' <summary>
    ''' The support, resistance and pivot levels from the last successful calculation. The handler
    ''' overwrites them on every run.
    ''' </summary>
    Dim dbl_S1 As Double
    Dim dbl_S2 As Double
    Dim dbl_S3 As Double
    Dim dbl_Pivot As Double
    Dim dbl_R1 As Double
    Dim dbl_R2 As Double
    Dim dbl_R3 As Double
    Dim dbl_PivotHigh As Double
    Dim dbl_PivotLow As Double

    ''' <summary>
    ''' The parsed prices from the last click. Only the calculate handler reads them.
    ''' </summary>
    Dim dbl_Open As Double
    Dim dbl_High As Double
    Dim dbl_Low As Double
    Dim dbl_Close As Double

    ''' <summary>
    ''' The Open text's length and the position of its point. From these comes the number of
    ''' decimals that every result is shown with.
    ''' </summary>
    Dim iLength As Integer = 0
    Dim iDecimalLocation As Integer = 0
    Dim iFormatNumber As Integer = 0

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Try
            ' Assigning text to a Double converts it implicitly. Empty or non-numeric text throws
            ' here, which jumps to the catch block before any output box changes.
            dbl_Open = txtOpen.Text.Trim
            dbl_High = txtHigh.Text.Trim
            dbl_Low = txtLow.Text.Trim
            dbl_Close = txtClose.Text.Trim

            ' This is the only comparison between prices before the calculation. Leaving here
            ' keeps whatever results the output boxes already show.
            If dbl_Low > dbl_Open Then
                MessageBox.Show("Day's LOW cannot be greater than Day's OPEN", "Invalid Price Data", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Exit Sub
            End If

            iLength = txtOpen.Text.Trim.Length
            iDecimalLocation = txtOpen.Text.Trim.IndexOf(".")
            ' Decimal places come from the Open entry alone. A point at index 0, as in ".25",
            ' counts too; IndexOf gives -1 only when there is no point. Example: "1234.50" has
            ' length 7 and its point at 4, so 7 - 1 - 4 = 2 places.
            If iDecimalLocation >= 0 Then
                iFormatNumber = iLength - 1 - iDecimalLocation
            Else
                iFormatNumber = 0
            End If

            ' Example: "1234.5" gives 1 place and "1234" gives 0, so both stop here.
            If iFormatNumber < 2 Then
                MessageBox.Show("Please use at least 2 decimal places in your price", "Decimal Place Required Notice", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'CALCULATE PIVOT POINT
            dbl_Pivot = (dbl_High + dbl_Low + dbl_Close) / 3

            'CALCULATE R1, R2, R3
            dbl_R1 = (dbl_Pivot * 2) - dbl_Low
            ' R2 is the pivot plus the day's range, and R3 is R1 plus the range. Example: with
            ' H=110, L=100 and C=105, the pivot is 105, R1=110, R2=115 and R3=120.
            dbl_R2 = (dbl_Pivot + dbl_High) - dbl_Low
            dbl_R3 = dbl_R1 + dbl_High - dbl_Low

            'CALCULATE S1, S2, S3
            dbl_S1 = (dbl_Pivot * 2) - dbl_High
            ' These mirror the resistance levels: S2 is the pivot minus the range, and S3 is S1
            ' minus the range. With the same prices, S1=100, S2=95 and S3=90.
            dbl_S2 = (dbl_Pivot - dbl_High) + dbl_Low
            dbl_S3 = dbl_S1 - (dbl_High - dbl_Low)

            'ENTER VALUES INTO FORM
            txtPivot.Text = dbl_Pivot.ToString("F" & iFormatNumber)

            ' Each "F" format rounds to the Open entry's decimal count, so "F2" shows 105.00.
            txtR1.Text = dbl_R1.ToString("F" & iFormatNumber)
            txtR2.Text = dbl_R2.ToString("F" & iFormatNumber)
            txtR3.Text = dbl_R3.ToString("F" & iFormatNumber)

            txtS1.Text = dbl_S1.ToString("F" & iFormatNumber)
            txtS2.Text = dbl_S2.ToString("F" & iFormatNumber)
            txtS3.Text = dbl_S3.ToString("F" & iFormatNumber)

            ' The three branches cover Close below, above and equal to Open. They differ only in
            ' which price is added to H+L+C: Low, High or Close. Half of that sum, minus Low,
            ' gives the pivot high, and minus High gives the pivot low, so the two always lie
            ' exactly one day's range apart.
            If dbl_Close < dbl_Open Then
                dbl_PivotHigh = (((dbl_High + dbl_Low + dbl_Close) + dbl_Low) / 2) - dbl_Low
                dbl_PivotLow = (((dbl_High + dbl_Low + dbl_Close) + dbl_Low) / 2) - dbl_High

                txtPivotHigh.Text = dbl_PivotHigh.ToString("F" & iFormatNumber)
                txtPivotLow.Text = dbl_PivotLow.ToString("F" & iFormatNumber)
            End If

            If dbl_Close > dbl_Open Then
                ' Example: with O=100, H=110, L=100 and C=105, the sum is 315+110=425 and half of
                ' it is 212.5. That gives a pivot high of 112.5 and a pivot low of 102.5.
                dbl_PivotHigh = (((dbl_High + dbl_Low + dbl_Close) + dbl_High) / 2) - dbl_Low
                dbl_PivotLow = (((dbl_High + dbl_Low + dbl_Close) + dbl_High) / 2) - dbl_High

                txtPivotHigh.Text = dbl_PivotHigh.ToString("F" & iFormatNumber)
                txtPivotLow.Text = dbl_PivotLow.ToString("F" & iFormatNumber)
            End If

            If dbl_Close = dbl_Open Then
                dbl_PivotHigh = (((dbl_High + dbl_Low + dbl_Close) + dbl_Close) / 2) - dbl_Low
                dbl_PivotLow = (((dbl_High + dbl_Low + dbl_Close) + dbl_Close) / 2) - dbl_High

                txtPivotHigh.Text = dbl_PivotHigh.ToString("F" & iFormatNumber)
                txtPivotLow.Text = dbl_PivotLow.ToString("F" & iFormatNumber)
            End If

        Catch ex As Exception
            ' Catches any exception in the block, mostly failed text conversions, and shows a
            ' single message for all of them.
            MessageBox.Show("1 or more data entry boxes contain an invalid value", "Invalid Price Data", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try

    End Sub

    Private Sub btnCalculateDOWN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClearUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnCalculateTLEVELS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dblSettleClose As Double
        Dim dbl_T65_Matrix As Double = 0.0
        Dim dbl_T13_Matrix As Double = 0.0
        Dim dbl_T8_Matrix As Double = 0.0

        Dim dbl_T50_Low As Double
        Dim dbl_T87_High As Double
        Dim dbl_T81_High As Double

        dbl_T65_Matrix = 0
        dbl_T50_Low = 0
        dbl_T13_Matrix = 0
        dbl_T87_High = 0
        dbl_T8_Matrix = 0
        dbl_T81_High = 0

        Dim iLengthNum As Integer = 0
        Dim iDecNum As Integer = 0
        Dim iFormatNum As Integer = 0
        Try
            If iDecNum > 0 Then
                iFormatNum = iLengthNum - 1 - iDecNum
            Else
                iFormatNum = 0
            End If

            If iFormatNum < 2 Then
                MessageBox.Show("Please use at least 2 decimal places in your settle price", "Decimal Place Required Notice", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Catch exx As Exception
            MessageBox.Show("A calculation error occurred..." & vbCrLf & "Please check your entries for accuracy", "Invalid Values", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Uses the project's default form instances and shows them without blocking this form.
        About.Show()
    End Sub

    Private Sub PDFHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFHelpToolStripMenuItem.Click
        help.Show()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        license.Show()
    End Sub

    ''' <summary>
    ''' Empties the boxes only. The fields keep their values, which the next calculation overwrites.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtOpen.Text = ""
        txtHigh.Text = ""
        txtLow.Text = ""
        txtClose.Text = ""

        txtPivot.Text = ""

        txtR1.Text = ""
        txtR2.Text = ""
        txtR3.Text = ""

        txtS1.Text = ""
        txtS2.Text = ""
        txtS3.Text = ""

        txtPivotHigh.Text = ""
        txtPivotLow.Text = ""
    End Sub
End Class
