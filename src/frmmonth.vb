''' <summary>
''' Works out a monthly budget balance: the net income and six expense boxes are read as decimals,
''' the expenses are subtracted from the net, and the result is shown in a separate box. Clear
''' empties the seven input boxes but leaves the result showing, and either exit button ends the
''' application.
''' </summary>
Public Class frmmonth

    ''' <summary>
    ''' Entry point that runs the form's message loop until Application.Exit is called.
    ''' </summary>
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmmonth)
    End Sub 'Main

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub 'New

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click, cmdwelcomeexit.Click
        Application.Exit()
    End Sub

    Private Sub cmdex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdex.Click
        Dim plmin As Decimal
        Dim net As Decimal

        Dim clothes As Decimal
        Dim car As Decimal
        Dim food As Decimal
        Dim mort As Decimal
        Dim ut As Decimal
        Dim taxes As Decimal


        ' Empty or non-numeric text is reported, and Plus or Minus keeps its last result.
        Try
            net = CDec(Me.txtnet.Text)

            car = CDec(Me.txtcar.Text)


            food = CDec(Me.txtfood.Text)
            mort = CDec(Me.txtmort.Text)
            ut = CDec(Me.txtut.Text)
            taxes = CDec(Me.txttaxes.Text)
            clothes = CDec(Me.txtclothes.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Enter a number in each field.", Me.Text)
            Exit Sub
        End Try

        ' Each expense is subtracted in turn, so net 3000 with expenses totalling 2650 gives 350,
        ' and a negative result means expenses exceed the net.
        plmin = net - car - food - mort - ut - taxes - clothes
        Me.txtplmin.Text = CStr(plmin)


    End Sub

    Private Sub cmdclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclear.Click

        txtnet.Clear()

        txtcar.Clear()


        txtfood.Clear()
        txtmort.Clear()
        txtut.Clear()
        txttaxes.Clear()
        txtclothes.Clear()

    End Sub
End Class
