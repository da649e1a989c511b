Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Protected Code "

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Initialize
        Dim Gross As Single
        ' Text converts implicitly to Single, which throws on empty or non-numeric text, so report it instead.
        If Not (IsNumeric(txtH.Text) And IsNumeric(txtR.Text) And IsNumeric(txtTax.Text)) Then
            MessageBox.Show("Enter a number in each box.", Me.Text)
            Exit Sub
        End If
        Dim Hour As Single = txtH.Text
        Dim Rate As Single = txtR.Text
        Dim Net As Single
        Dim Tax As Single
        'Computation and Logic
        Gross = Hour * Rate
        ' Tax percent is a whole number, so divide by 100: 40 hours at 12.5 gives 500 gross, 20
        ' percent tax 100, net 400.
        Tax = (CSng(txtTax.Text) * Gross) / 100
        Net = Gross - Tax
        'Output
        lblTax.Text = Tax
        lblGross.Text = Gross
        lblNet.Text = Net
    End Sub
#End Region

    ''' <summary>
    ''' Shared by all three input boxes, so old results clear before any input is edited.
    ''' </summary>
    Private Sub txtH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH.Enter, txtR.Enter, txtTax.Enter
        lblGross.ResetText()
        lblNet.ResetText()
        lblTax.ResetText()
    End Sub
End Class
