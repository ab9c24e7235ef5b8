' Shows a modal summary of debit and credit totals for one or more accounts, filtered to a goods
' account and a set of documents. The array overload runs the AccGetGoodsInfo stored procedure
' once per account over the shared main connection and adds each returned row into the form's
' fields. It then derives weighted buy and sell means and the remaining balance before opening the
' dialog. The Load handler sizes the form and shows the second-unit fields according to the same
' warehouse setting that decides whether second-unit means are computed.
Imports System.Data.SqlClient
Imports AccWin.AccTools
Imports FenletorLib

Public Class AccountInfo
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
#Region ":: Window Constructor ::"

#End Region
#Region ":: Public Members ::"
    ''' <summary>
    ''' Convenience entry for a single account; it forwards to the array overload.
    ''' </summary>
    Public Overloads Sub ShowDialog(ByVal TotalID As Long, ByVal ControlID As Long, _
   ByVal DetailID1 As Long, ByVal DetailID2 As Long, ByVal GoodsTotalID As Long, _
   ByVal GoodsControlID As Long, ByVal GoodsDetailID1 As Long, ByVal GoodsDetailID2 As Long, ByVal DocIDs As String)
        ' Each array holds the one account in its single slot, so the array overload below runs
        ' the query once.
        Dim tt(0), cc(0), dd1(0), dd2(0) As Long
        tt(0) = TotalID : cc(0) = ControlID : dd1(0) = DetailID1 : dd2(0) = DetailID2
        ShowDialog(tt, cc, dd1, dd2, GoodsTotalID, GoodsControlID, GoodsDetailID1, GoodsDetailID2, DocIDs)
    End Sub
    ''' <summary>
    ''' ControlID, DetailID1 and DetailID2 must each have at least as many elements as TotalID,
    ''' because the loop indexes all four by the same position.
    ''' </summary>
    Public Overloads Sub ShowDialog(ByVal TotalID() As Long, ByVal ControlID() As Long, _
        ByVal DetailID1() As Long, ByVal DetailID2() As Long, ByVal GoodsTotalID As Long, _
        ByVal GoodsControlID As Long, ByVal GoodsDetailID1 As Long, ByVal GoodsDetailID2 As Long, _
        ByVal DocIds As String)

        Try

#End Region
#Region " Initialize Window "
            ' Only the first-unit totals are cleared here before the loop adds into them.
            txtCredit.Value = 0 : txtDebit.Value = 0
#End Region

            ' These hold price-times-quantity sums, which are later divided by total quantity to
            ' give weighted means.
            Dim tmpBuy As Long = 0, tmpCredit As Long = 0, tmpBuy2 As Long = 0, tmpCredit2 As Long = 0


            Dim cmd As New SqlClient.SqlCommand("AccGetGoodsInfo")
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = SharedData.MainConnection
            ' The command timeout is set to the connection's own timeout value.
            cmd.CommandTimeout = cmd.Connection.ConnectionTimeout
            cmd.Parameters.AddRange(New SqlClient.SqlParameter() _
                {New SqlClient.SqlParameter("@TotalID", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@ControlID", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@DetailID1", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@DetailID2", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@GoodsTotalID", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@GoodsControlID", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@GoodsDetailID1", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@GoodsDetailID2", SqlDbType.BigInt, 8), _
                New SqlClient.SqlParameter("@DocIDs", SqlDbType.VarChar, 8000)})
            With cmd
                ' The shared connection is closed first if it is already open, so the command
                ' always starts on a freshly opened connection.
                If .Connection.State = ConnectionState.Open Then .Connection.Close()
                .Connection.Open()

                ' The goods and document filters are the same for every account, so they are set
                ' once outside the loop.
                .Parameters("@GoodsTotalID").Value = GoodsTotalID
                .Parameters("@GoodsControlID").Value = GoodsControlID
                .Parameters("@GoodsDetailID1").Value = GoodsDetailID1
                .Parameters("@GoodsDetailID2").Value = GoodsDetailID2
                .Parameters("@DocIDs").Value = DocIds


                Dim reader As SqlDataReader

                For ic As Integer = 0 To TotalID.Length - 1

                    .Parameters("@TotalID").Value = TotalID(ic)
                    .Parameters("@ControlID").Value = ControlID(ic)
                    .Parameters("@DetailID1").Value = DetailID1(ic)
                    .Parameters("@DetailID2").Value = DetailID2(ic)

                    ' SingleRow means only the first row the procedure returns is read for each
                    ' account.
                    reader = .ExecuteReader(CommandBehavior.SingleRow)

                    If reader.Read Then
                        txtCredit.Value += reader("Credit")
                        txtDebit.Value += reader("Debit")
                        txtCredit2.Value += reader("Credit2")
                        txtDebit2.Value += reader("Debit2")
                        tmpBuy += reader("BuyMean") * reader("Debit")
                        tmpCredit += reader("SellMean") * reader("Credit")
                        tmpBuy2 += reader("BuyMean2") * reader("Debit2")
                        tmpCredit2 += reader("SellMean2") * reader("Credit2")
                    End If
                    ' The reader must be closed before the next ExecuteReader on the same
                    ' connection.
                    reader.Close()
                Next
                .Connection.Close()

            End With


            txtCredit.Value = Math.Round(txtCredit.Value, 23)
            txtDebit.Value = Math.Round(txtDebit.Value, 23)
            txtCredit2.Value = Math.Round(txtCredit2.Value, 23)
            txtDebit2.Value = Math.Round(txtDebit2.Value, 23)
            ' A total of zero or less leaves the mean at 0 instead of dividing by it.
            If txtDebit.Value > 0 Then
                txtBuyMean.Value = Math.Round(tmpBuy / txtDebit.Value, 23)
            Else
                txtBuyMean.Value = 0
            End If
            If txtCredit.Value > 0 Then
                txtSellMean.Value = Math.Round(tmpCredit / txtCredit.Value, 23)
            Else
                txtSellMean.Value = 0
            End If
            ' Second-unit means are computed only when the warehouse uses a second unit; otherwise
            ' those fields keep their previous values.
            If SharedData.AppConfig.Warehouse.UseUnit2 Then
                If txtDebit2.Value > 0 Then
                    txtBuyMean2.Value = Math.Round(tmpBuy2 / txtDebit2.Value, 23)
                Else
                    txtBuyMean2.Value = 0
                End If
                If txtCredit2.Value > 0 Then
                    txtSellMean2.Value = Math.Round(tmpCredit2 / txtCredit2.Value, 23)
                Else
                    txtSellMean2.Value = 0
                End If

            End If
            '+++++++++++++++++++++++++++++++++++++++++
            If txtDebit.Value > txtCredit.Value Then
                txtRem.Value = txtDebit.Value - txtCredit.Value
                lblRem.Text = "واحد بدهکـار است."
                lblRem1.Visible = True
                txtRem.Visible = True

            ElseIf txtDebit.Value < txtCredit.Value Then
                txtRem.Value = txtCredit.Value - txtDebit.Value
                lblRem.Text = "واحد بستانکار است."
                lblRem1.Visible = True
                txtRem.Visible = True
            Else
                lblRem.Text = "این حساب تراز است!"
                lblRem1.Visible = False
                txtRem.Visible = False
            End If

            ' The second-unit totals follow the same three-way comparison, using their own label
            ' and remainder field.
            If txtDebit2.Value > txtCredit2.Value Then
                txtRem2.Value = txtDebit2.Value - txtCredit2.Value
                lblRem2.Text = "واحد بدهکـار است."
                lblRem12.Visible = True
                txtRem2.Visible = True

            ElseIf txtDebit2.Value < txtCredit2.Value Then
                txtRem2.Value = txtCredit2.Value - txtDebit2.Value
                lblRem2.Text = "واحد بستانکار است."
                lblRem12.Visible = True
                txtRem2.Visible = True
            Else
                lblRem2.Text = "این حساب تراز است!"
                lblRem12.Visible = False
                txtRem2.Visible = False
            End If

            '+++++++++++++++++++++++++++++++++++++++++

            Dim dr As AccWinData.dsAccounts.AccListRow = SharedData.FindAccListRow(GoodsTotalID, GoodsControlID, GoodsDetailID1, GoodsDetailID2, False, False)
            ' When no account-list row matches the goods ids, the field shows the all-goods
            ' caption.
            If dr Is Nothing Then
                txtGoods.Text = "***«همه کالاها»***"
            Else
                txtGoods.Text = dr.Title
            End If
            '+++++++++++++++++++++++++++++++++++++++++
            ShowDialog()
        Catch ex As Exception
            ' Any failure is reported and shown in an error dialog, so the form is not opened.
            Common.ReportErrors(ex, "", True)
            azExceptionShow.Show(ex, "خطای بانک اطلاعاتی", "")
        Finally
            ' The shared connection is closed on both success and failure.
            SharedData.MainConnection.Close()
        End Try
    End Sub

#Region " Private Members "
    ''' <summary>
    ''' Each arrow and page key closes the form unless an earlier handler has already marked the key
    ''' as handled.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If Not e.Handled Then
            Select Case e.KeyCode
                Case Keys.Up
                    Me.Close()
                Case Keys.Down
                    Me.Close()
                Case Keys.PageUp
                    Me.Close()
                Case Keys.PageDown
                    Me.Close()
                Case Keys.Left
                    Me.Close()
                Case Keys.Right
                    Me.Close()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The taller layout and the second-unit fields appear only when the warehouse uses a second
    ''' unit, matching the means computed in ShowDialog.
    ''' </summary>
    Private Sub AccountInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SharedData.AppConfig.Warehouse.UseUnit2 Then
            Me.Height = 450
            lblBuyMean.Visible = True
            lblSellMean.Visible = True
            txtBuyMean2.Visible = True
            txtSellMean2.Visible = True
            GroupBox1.Visible = True
        Else
            Me.Height = 320
            lblBuyMean.Visible = False
            lblSellMean.Visible = False

            txtBuyMean2.Visible = False
            txtSellMean2.Visible = False
            GroupBox1.Visible = False
        End If
        ' Both labels show the company's configured price unit.
        Label7.Text = SharedData.AppConfig.Company.PriceUnit
        Label9.Text = SharedData.AppConfig.Company.PriceUnit
    End Sub
#End Region

End Class
