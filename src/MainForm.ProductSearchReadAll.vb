' Looks up the serial number typed in txbLoadNum in one of three MySQL tables and shows the
' matching row in the form's display text boxes. It can also reset those boxes to "-" and run a
' fixed chain of read handlers. Product_Search chooses between the LDM cartridge table and the
' standard cartridge table. NonTDProduct_Search uses the non-cartridge table and leaves
' measurement fields blank. Both index sqlDataQuery by column position after DBQueryReader
' succeeds, so each SELECT's column order must match the index order used below it.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports System.IO.File


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.

    Private Function Product_Search() As Boolean
        ' Only the exact string "Y" selects the LDM table; any other value, including "y" or
        ' empty, falls through to the standard cartridge table.
        If SelectedModelInfo.LdmUseYn = "Y" Then
            ' The typed serial is escaped before being placed inside quotes, while the table name
            ' is concatenated as is. LIMIT 1 keeps at most one row if Product_SN repeats, and
            ' IFNULL turns a null date into an empty string. There are 17 columns, indexed 0 to
            ' 16.
            DBCmd = "Select Product_SN,Ct_Manufacture_Name,Ct_SN,Ct_Model,Ct_Type,Ct_Abroad,Ct_Agency,Ct_Power,Ct_Power2,Ct_Power3,Ct_Max_ShotCnt,Ct_Motor_Lv,PV_SN,Ct_Frequency,Ct_Frequency2,Ct_Frequency3,IFNULL(Manufacture_Date,'') as Manufacture_Date FROM " & UseLDMCartridgeTbl & " WHERE Product_SN = '" + MySqlHelper.EscapeString(txbLoadNum.Text) + "' Limit 1"
            If DBQueryReader(DBCmd) Then
                ' Indexes follow the SELECT list: for example, 7 is Ct_Power, 10 is Ct_Max_ShotCnt
                ' and 16 is Manufacture_Date.
                txbPDSN.Text = sqlDataQuery(0)
                txbPDCP.Text = sqlDataQuery(1)
                txbPDSerial.Text = sqlDataQuery(2)
                txbPDModel.Text = sqlDataQuery(3)
                txbPDType.Text = sqlDataQuery(4)
                txbPDCC.Text = sqlDataQuery(5)
                txbPDAC.Text = sqlDataQuery(6)
                txbMesPw.Text = sqlDataQuery(7)
                txbMesPw2.Text = sqlDataQuery(8)
                txbMesPw3.Text = sqlDataQuery(9)
                txbPDSC.Text = sqlDataQuery(10)
                txbPDMotor.Text = sqlDataQuery(11)
                txbTDSN.Text = sqlDataQuery(12)
                txbMesFreq.Text = sqlDataQuery(13)
                txbMesFreq2.Text = sqlDataQuery(14)
                txbMesFreq3.Text = sqlDataQuery(15)
                txbMesDate.Text = sqlDataQuery(16)

                Return True
            Else
                ' On failure no text box is touched, so earlier values stay visible and the caller
                ' decides how to report it.
                Return False
            End If
        Else
            ' The standard table is read with 13 columns: one power and one frequency, and
            ' Ct_Remain_ShotCnt in place of the maximum shot count.
            DBCmd = "SELECT Product_SN,Ct_Manufacture_Name,Ct_SN,Ct_Model,Ct_Type,Ct_Abroad,Ct_Agency,Ct_Power,Ct_Remain_ShotCnt,Ct_Motor_Lv,PV_SN,Ct_Frequency,IFNULL(Manufacture_Date,'') as Manufacture_Date FROM " & UseCartridgeTbl & " WHERE Product_SN = '" + MySqlHelper.EscapeString(txbLoadNum.Text) + "' Limit 1"
            If DBQueryReader(DBCmd) Then
                txbPDSN.Text = sqlDataQuery(0)
                txbPDCP.Text = sqlDataQuery(1)
                txbPDSerial.Text = sqlDataQuery(2)
                txbPDModel.Text = sqlDataQuery(3)
                txbPDType.Text = sqlDataQuery(4)
                txbPDCC.Text = sqlDataQuery(5)
                txbPDAC.Text = sqlDataQuery(6)
                txbMesPw.Text = sqlDataQuery(7)
                ' In this branch txbPDSC shows the remaining shot count from index 8, whereas the
                ' LDM branch shows the maximum.
                txbPDSC.Text = sqlDataQuery(8)
                txbPDMotor.Text = sqlDataQuery(9)
                txbTDSN.Text = sqlDataQuery(10)
                txbMesFreq.Text = sqlDataQuery(11)
                txbMesDate.Text = sqlDataQuery(12)
                ' Second and third channels are not in this table, so they get the same "-"
                ' placeholder that btnReset uses.
                txbMesFreq2.Text = "-"
                txbMesPw2.Text = "-"
                txbMesFreq3.Text = "-"
                txbMesPw3.Text = "-"

                Return True
            Else
                Return False
            End If
        End If
    End Function


    Private Sub NonTDProduct_Search()
        ' Nine columns, indexed 0 to 8, with no power, shot count, motor or frequency data.
        Dim searchCmd As String = "SELECT Product_SN, Ct_Manufacture_Name, Ct_SN, Ct_Model,Ct_Type,Ct_Abroad,Ct_Agency,PV_SN,IFNULL(Manufacture_Date,'') as Manufacture_Date FROM " + NonCartridgeTbl + " WHERE Product_SN = '" + MySqlHelper.EscapeString(txbLoadNum.Text) + "' Limit 1"
        If DBQueryReader(searchCmd) Then
            txbPDSN.Text = sqlDataQuery(0)
            txbPDCP.Text = sqlDataQuery(1)
            txbPDSerial.Text = sqlDataQuery(2)
            txbPDModel.Text = sqlDataQuery(3)
            txbPDType.Text = sqlDataQuery(4)
            txbPDCC.Text = sqlDataQuery(5)
            txbPDAC.Text = sqlDataQuery(6)
            ' Measurement fields are cleared with an empty string here, not with "-".
            txbMesPw.Text = ""
            txbPDSC.Text = ""
            txbPDMotor.Text = ""
            txbTDSN.Text = sqlDataQuery(7)
            txbMesFreq.Text = ""
            txbMesFreq2.Text = ""
            txbMesFreq3.Text = ""
            txbMesPw2.Text = ""
            txbMesPw3.Text = ""
            txbMesDate.Text = sqlDataQuery(8)
        Else
            ' Unlike Product_Search, this method reports a missing row itself and leaves the boxes
            ' unchanged.
            MsgBox("존재하지 않는 데이터입니다.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Restores every display box to the "-" placeholder without querying the database.
        txbPDSN.Text = "-"
        txbPDCP.Text = "-"
        txbPDSerial.Text = "-"
        txbPDModel.Text = "-"
        txbPDType.Text = "-"
        txbPDCC.Text = "-"
        txbPDAC.Text = "-"
        txbMesPw.Text = "-"
        txbPDSC.Text = "-"
        txbPDMotor.Text = "-"
        txbTDSN.Text = "-"
        txbMesFreq.Text = "-"
        txbMesFreq2.Text = "-"
        txbMesFreq3.Text = "-"
        txbMesPw.Text = "-"
        txbMesPw2.Text = "-"
        txbMesPw3.Text = "-"
        txbMesDate.Text = "-"
        txbMesDate.Text = "-"
    End Sub

    Private Sub btnwrite_Click(sender As Object, e As EventArgs) Handles btnwrite.Click
        ' Both resets run before any read, so results from an earlier run are cleared first.
        ResetClear()
        ResultReset()

        ' Read handlers are invoked directly with the same sender and e, in this fixed order.
        btnIfRead_Click(sender, e)

        btnArRead_Click(sender, e)

        btnTdRead_Click(sender, e)

        ' In ALTO mode only the first three reads run.
        If SelectModeType.Equals(ModeList.ALTO) = True Then
            Exit Sub
        End If

        btnFPRead_Click(sender, e)

        btnMtRead_Click(sender, e)

        btnShRead_Click(sender, e)

        btnFwRead_Click(sender, e)


    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Child components are released only on explicit disposal, and Finally makes sure the
            ' base Dispose still runs if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
