Public Class frmmonth

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmmonth)
    End Sub 'Main

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub 'New

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click, Button1.Click
        Application.Exit()
    End Sub

    Private Sub cmdex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdex.Click
        Dim x As Decimal
        Dim txtnet As Decimal

        Dim txtclothes As Decimal
        Dim txtcar As Decimal
        Dim txtfood As Decimal
        Dim txtmort As Decimal
        Dim txtut As Decimal
        Dim txttaxes As Decimal


        ' Locals shadow the same-named text boxes, so Me. is needed here. Empty or non-numeric
        ' text is reported, and Plus or Minus keeps its last result.
        Try
            txtnet = CDec(Me.txtnet.Text)

            txtcar = CDec(Me.txtcar.Text)


            txtfood = CDec(Me.txtfood.Text)
            txtmort = CDec(Me.txtmort.Text)
            txtut = CDec(Me.txtut.Text)
            txttaxes = CDec(Me.txttaxes.Text)
            txtclothes = CDec(Me.txtclothes.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Enter a number in each field.", Me.Text)
            Exit Sub
        End Try

        ' A negative result means a shortfall, e.g. 2000 net less 2100 costs gives -100.
        x = txtnet - txtcar - txtfood - txtmort - txtut - txttaxes - txtclothes
        Me.txtplmin.Text = CStr(x)


    End Sub

    Private Sub cmdclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclear.Click

        ' Fields are left empty rather than 0.00, and txtplmin keeps its last result.
        txtnet.Clear()

        txtcar.Clear()


        txtfood.Clear()
        txtmort.Clear()
        txtut.Clear()
        txttaxes.Clear()
        txtclothes.Clear()

    End Sub
End Class
