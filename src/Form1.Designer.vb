<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        GroupBox1 = New GroupBox With {.Text = "Player Details", .Bounds = New Rectangle(12, 12, 250, 245)}
        Label1 = New Label With {.Text = "First Name", .Left = 6, .Top = 23}
        Label2 = New Label With {.Text = "Last Name", .Left = 6, .Top = 50}
        Label3 = New Label With {.Text = "Weekly Wage", .Left = 6, .Top = 77}
        Label4 = New Label With {.Text = "Position", .Left = 6, .Top = 104}
        Label5 = New Label With {.Text = "Weekly Goals", .Left = 6, .Top = 131}
        Label6 = New Label With {.Text = "Matches Played", .Left = 6, .Top = 158}
        Label7 = New Label With {.Text = "Clean Sheets", .Left = 6, .Top = 185}
        txtFName = New TextBox With {.Left = 110, .Top = 20}
        txtLName = New TextBox With {.Left = 110, .Top = 47}
        txtWkWage = New TextBox With {.Left = 110, .Top = 74}
        cmbPosition = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Left = 110, .Top = 101}
        cmbPosition.Items.AddRange({"Goalkeeper", "Defender", "Midfielder", "Forward"})
        nudWkGoals = New NumericUpDown With {.Left = 110, .Top = 128}
        nudMatchesPlayed = New NumericUpDown With {.Left = 110, .Top = 155}
        nudCleanSheets = New NumericUpDown With {.Left = 110, .Top = 182}
        btnAddPlayer = New Button With {.Text = "Add Player", .Left = 110, .Top = 209}
        GroupBox1.Controls.AddRange({Label1, Label2, Label3, Label4, Label5, Label6, Label7, txtFName, txtLName, txtWkWage, cmbPosition, nudWkGoals, nudMatchesPlayed, nudCleanSheets, btnAddPlayer})
        GroupBox3 = New GroupBox With {.Text = "Weekly Earnings", .Bounds = New Rectangle(12, 263, 250, 135)}
        Label11 = New Label With {.Text = "Total Wage Bill", .Left = 6, .Top = 23}
        labelAvgWkEarning = New Label With {.Text = "Average", .Left = 6, .Top = 50}
        labelHighestWkEarning = New Label With {.Text = "Highest", .Left = 6, .Top = 77}
        Label9 = New Label With {.Text = "Lowest", .Left = 6, .Top = 104}
        txtTotalWageBill = New TextBox With {.Left = 110, .Top = 20}
        txtAvgWkEarning = New TextBox With {.Left = 110, .Top = 47}
        txtHighestWkEarning = New TextBox With {.Left = 110, .Top = 74}
        txtLowestWkEarning = New TextBox With {.Left = 110, .Top = 101}
        GroupBox3.Controls.AddRange({Label11, labelAvgWkEarning, labelHighestWkEarning, Label9, txtTotalWageBill, txtAvgWkEarning, txtHighestWkEarning, txtLowestWkEarning})
        Label12 = New Label With {.Text = "Players", .Left = 275, .Top = 12}
        lstReceipt = New ListBox With {.Bounds = New Rectangle(275, 35, 420, 334)}
        VScrollBar1 = New VScrollBar With {.Bounds = New Rectangle(695, 35, 17, 334)}
        btnRemoveItem = New Button With {.Text = "Remove Item", .Bounds = New Rectangle(275, 375, 90, 23)}
        btnClear = New Button With {.Text = "Clear", .Left = 375, .Top = 375}
        btnExit = New Button With {.Text = "Exit", .Left = 620, .Top = 375}
        Controls.AddRange({GroupBox1, GroupBox3, Label12, lstReceipt, VScrollBar1, btnRemoveItem, btnClear, btnExit})
        ClientSize = New Size(724, 410)
        Text = "Rental App"
    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddPlayer As System.Windows.Forms.Button
    Friend WithEvents txtWkWage As System.Windows.Forms.TextBox
    Friend WithEvents txtLName As System.Windows.Forms.TextBox
    Friend WithEvents txtFName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbPosition As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnRemoveItem As System.Windows.Forms.Button
    Friend WithEvents lstReceipt As System.Windows.Forms.ListBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Public lowestWkEarning As Double
    Public highestWkEarning As Double
    Public avgWkEarning As Double
    Public totalWageBill As Double
    Friend WithEvents txtTotalWageBill As TextBox
    Friend WithEvents txtAvgWkEarning As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents labelAvgWkEarning As Label
    Friend WithEvents txtHighestWkEarning As TextBox
    Friend WithEvents txtLowestWkEarning As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents labelHighestWkEarning As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents nudCleanSheets As NumericUpDown
    Friend WithEvents nudMatchesPlayed As NumericUpDown
    Friend WithEvents nudWkGoals As NumericUpDown
    Friend WithEvents VScrollBar1 As VScrollBar
End Class
