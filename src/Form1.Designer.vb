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
