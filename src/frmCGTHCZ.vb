''' <summary>
''' Moves data from this form to the frmCGTH form, reached through its VB default instance. Loading
''' fills the CGDD table of the dataset that this form's controls show. Button1 copies the displayed
''' values onto matching frmCGTH fields, and Button2 blanks them.
''' </summary>
Public Class frmCGTHCZ

    Private Sub frmCGTHCZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill loads all CGDD rows, so the bound controls start on the first row.
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        CGDDTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmCGTH.DYDDTextBox.Text = BHTextBox.Text
        frmCGTH.DateOnDateTimePicker.Value = DateOnDateTimePicker.Value
        frmCGTH.GYSComboBox.Text = GYSComboBox.Text
        frmCGTH.HTBHTextBox.Text = HTBHTextBox.Text
        frmCGTH.LXComboBox.Text = LXComboBox.Text
        frmCGTH.PhoneTextBox.Text = PhoneTextBox.Text
        ' The names differ here: EmployeeComboBox feeds frmCGTH's JBRComboBox.
        frmCGTH.JBRComboBox.Text = EmployeeComboBox.Text
        frmCGTH.PriceTextBox.Text = PriceTextBox.Text
        frmCGTH.BMComboBox.Text = BMComboBox.Text
        frmCGTH.CKComboBox.Text = CKComboBox.Text
        frmCGTH.DescriTextBox.Text = DescriTextBox.Text
        frmCGTH.AddressTextBox.Text = AddressTextBox.Text


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmCGTH.DYDDTextBox.Text = ""
        ' A DateTimePicker cannot be empty, so the date takes this form's value instead.
        frmCGTH.DateOnDateTimePicker.Value = DateOnDateTimePicker.Value
        frmCGTH.GYSComboBox.Text = ""
        frmCGTH.HTBHTextBox.Text = ""
        frmCGTH.LXComboBox.Text = ""
        frmCGTH.PhoneTextBox.Text = ""
        frmCGTH.JBRComboBox.Text = ""
        ' Price resets to 0, which becomes the text "0", rather than to an empty string.
        frmCGTH.PriceTextBox.Text = 0
        frmCGTH.BMComboBox.Text = ""
        frmCGTH.CKComboBox.Text = ""
        frmCGTH.DescriTextBox.Text = ""
        frmCGTH.AddressTextBox.Text = ""

    End Sub
End Class
