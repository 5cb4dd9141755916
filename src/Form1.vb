Option Explicit On
Option Strict On

''' <summary>
''' Main form at startup; controls and wage totals are declared in Form1.Designer.vb.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds one wage per receipt line, in the same order, so an index into lstReceipt also picks
    ''' out the matching wage.
    ''' </summary>
    Private ReadOnly wages As New List(Of Double)

    Private Sub btnAddPlayer_Click() Handles btnAddPlayer.Click
        Dim wage As Double
        ' Bad input returns before either list changes, which keeps the receipt and the wages
        ' aligned.
        If Not Double.TryParse(txtWkWage.Text, wage) Then
            MessageBox.Show("Weekly wage must be a number.")
            Return
        End If
        lstReceipt.Items.Add($"{txtFName.Text} {txtLName.Text}, {wage:F2}, {cmbPosition.Text}, goals {nudWkGoals.Value}, matches {nudMatchesPlayed.Value}, clean sheets {nudCleanSheets.Value}")
        wages.Add(wage)
        ShowWages()
    End Sub

    Private Sub btnRemoveItem_Click() Handles btnRemoveItem.Click
        Dim i = lstReceipt.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected.
        If i < 0 Then Return
        lstReceipt.Items.RemoveAt(i)
        ' The same index removes the matching wage because both lists grow and shrink together.
        wages.RemoveAt(i)
        ShowWages()
    End Sub

    Private Sub btnClear_Click() Handles btnClear.Click
        lstReceipt.Items.Clear()
        wages.Clear()
        ShowWages()
    End Sub

    Private Sub btnExit_Click() Handles btnExit.Click
        Close()
    End Sub

    Private Sub ShowWages()
        totalWageBill = wages.Sum()
        ' DefaultIfEmpty gives a single 0 for an empty list, so after Clear these show 0.00
        ' instead of throwing. With wages 300 and 500 the fields read 800.00, 400.00, 500.00 and
        ' 300.00.
        avgWkEarning = wages.DefaultIfEmpty().Average()
        highestWkEarning = wages.DefaultIfEmpty().Max()
        lowestWkEarning = wages.DefaultIfEmpty().Min()
        txtTotalWageBill.Text = totalWageBill.ToString("F2")
        txtAvgWkEarning.Text = avgWkEarning.ToString("F2")
        txtHighestWkEarning.Text = highestWkEarning.ToString("F2")
        txtLowestWkEarning.Text = lowestWkEarning.ToString("F2")
    End Sub
End Class
