''' <summary>
''' Drives a live Form1 through its buttons and checks the receipt list and the four figure boxes.
''' xUnit builds a fresh class instance, and so a freshly shown form, for each test, so no players
''' carry between tests. Add sets only the first name and wage, so a last name, position or goal
''' count set beforehand goes into every player added afterwards.
''' </summary>
Public Class Form1Tests
    Private ReadOnly f As New Form1

    Sub New()
        f.Show()
    End Sub

    Private Sub Add(name As String, wage As String)
        f.txtFName.Text = name
        f.txtWkWage.Text = wage
        f.btnAddPlayer.PerformClick()
    End Sub

    Private Sub Figures(ParamArray expected As String())
        ' Expected values go in the order total, average, highest, lowest.
        Assert.Equal(expected, {f.txtTotalWageBill.Text, f.txtAvgWkEarning.Text, f.txtHighestWkEarning.Text, f.txtLowestWkEarning.Text})
    End Sub

    <Fact> Sub StartShowsEveryControl()
        Assert.Equal({8, 15, 8}, {f.Controls.Count, f.GroupBox1.Controls.Count, f.GroupBox3.Controls.Count})
    End Sub

    <Fact> Sub AddPlayerListsPlayersAndFigures()
        f.txtLName.Text = "Lee"
        f.cmbPosition.SelectedIndex = 3
        f.nudWkGoals.Value = 2
        Add("Ann", "300")
        Add("Bob", "100.5")
        Assert.Equal("Bob Lee, 100.50, Forward, goals 2, matches 0, clean sheets 0", f.lstReceipt.Items(1))
        ' The wages 300 and 100.5 give a total of 400.50, an average of 200.25, a highest of
        ' 300.00 and a lowest of 100.50.
        Figures("400.50", "200.25", "300.00", "100.50")
    End Sub

    <Fact> Sub RemoveItemAndClearWorkFiguresOutAgain()
        Add("Ann", "300")
        Add("Bob", "100")
        ' No list item is selected here, so both players stay.
        f.btnRemoveItem.PerformClick()
        Assert.Equal(2, f.lstReceipt.Items.Count)
        f.lstReceipt.SelectedIndex = 0
        f.btnRemoveItem.PerformClick()
        Assert.StartsWith("Bob", f.lstReceipt.Items(0))
        Figures("100.00", "100.00", "100.00", "100.00")
        f.btnClear.PerformClick()
        Assert.Empty(f.lstReceipt.Items)
        Figures("0.00", "0.00", "0.00", "0.00")
    End Sub

    <Fact> Sub ExitClosesTheForm()
        ' Closing disposes a form opened with Show, which is why the constructor shows it.
        f.btnExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
