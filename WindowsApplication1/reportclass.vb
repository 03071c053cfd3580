''' <summary>
''' Shared search routines, one for each report form, take a criterion label and a search value,
''' refill that form's dataset table through a table adapter query, then refresh its report viewer.
''' Each routine reaches its form by class name, which means the form's default instance. Every
''' routine follows one pattern: an empty criterion prompts the user, a known label picks a query,
''' any other label leaves the table unchanged, and the viewer always refreshes.
''' </summary>
Public Class reportclass
    Public Shared Sub typeoff(ByVal getoff As String, ByVal valueoff As String)
        Try
            ' A Nothing criterion, such as an unselected combo box, compares equal to "" in Visual
            ' Basic, so it also reaches the prompt below.
            Select Case getoff
                Case ""
                    MessageBox.Show( _
                            "กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)

                Case "รหัสประจำตัว"
                    ' Replaces the table's rows with those matching valueoff. If the query throws,
                    ' the catch below shows the not-found message instead.
                    rpoff.mOfficerTableAdapter.FillBy(rpoff.DataSet1.mOfficer, valueoff)


            End Select
        Catch ex As Exception
            MsgBox("ไม่พบข้อมูลที่ค้นหา")
        End Try
        ' This runs outside the Try, so the viewer refreshes after a prompt, a failed query or an
        ' unmatched label, and shows whatever rows the table holds.
        rpoff.ReportViewer1.RefreshReport()
    End Sub
    Public Shared Sub typeper(ByVal getper As String, ByVal valueper As String)
        Try
            Select Case getper
                Case ""
                    MessageBox.Show( _
                            "กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)

                Case "รหัสประจำตัว"
                    ' Acts on the RePer default instance, the same form whose button passes its
                    ' combo selection and textbox text here.
                    RePer.mPersonalTableAdapter.FillBy(RePer.DataSet2.mPersonal, valueper)
            End Select
        Catch ex As Exception
            MsgBox("ไม่พบข้อมูลที่ค้นหา")
        End Try
        RePer.ReportViewer1.RefreshReport()


    End Sub

    Public Shared Sub typeres(ByVal getres As String, ByVal valueres As String)
        Try
            Select Case getres
                Case ""
                    MessageBox.Show( _
                           "กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", _
                           MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case "รหัสประจำร้านอาหาร"
                    RpRes.mRestaurantTableAdapter.FillBy(RpRes.DataSet3.mRestaurant, valueres)
            End Select
        Catch ex As Exception
            MsgBox("ไม่พบข้อมูลที่ค้นหา")
        End Try
        RpRes.ReportViewer1.RefreshReport()

    End Sub

    Public Shared Sub typedv(ByVal getdv As String, ByVal valuedv As String)
        Try
            Select Case getdv
                Case ""
                    MessageBox.Show( _
                            "กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case "รหัสประจำอุปกรณ์"
                    RpDv.mDeviceTableAdapter.FillBy(RpDv.DataSet4.mDevice, valuedv)
                ' Each label maps to its own adapter query (FillBy, FillBy1 or FillBy2), and all
                ' of them take the same typed value.
                Case "ชื่ออุปกรณ์"
                    RpDv.mDeviceTableAdapter.FillBy1(RpDv.DataSet4.mDevice, valuedv)
                Case "รหัสประเภทอุปกรณ์"
                    RpDv.mDeviceTableAdapter.FillBy2(RpDv.DataSet4.mDevice, valuedv)
            End Select


        Catch ex As Exception
            MsgBox("ไม่พบข้อมูลที่ค้นหา")
        End Try
        RpDv.ReportViewer1.RefreshReport()


    End Sub

    Public Shared Sub typeHPer(ByVal getHPer As String, ByVal valueHPer As String)
        Try
            Select Case getHPer
                Case ""
                    MessageBox.Show( _
                            "กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case "รหัสประจำตัว"
                    RpH_Per.mHealtTableAdapter.FillBy(RpH_Per.DataSet5.mHealt, valueHPer)
                Case "โรคประจำตัว"
                    ' These three queries take no value, so valueHPer is ignored for these labels
                    ' and the result depends only on the chosen label.
                    RpH_Per.mHealtTableAdapter.FillBy1(RpH_Per.DataSet5.mHealt)
                Case "ความดัน"
                    RpH_Per.mHealtTableAdapter.FillBy2(RpH_Per.DataSet5.mHealt)
                Case "ปริมาณน้ำตาลในเลือด"
                    RpH_Per.mHealtTableAdapter.FillBy3(RpH_Per.DataSet5.mHealt)

            End Select


        Catch ex As Exception
            MsgBox("ไม่พบข้อมูลที่ค้นหา")
        End Try
        RpH_Per.ReportViewer1.RefreshReport()


    End Sub

    Public Shared Sub typeHres(ByVal getHres As String, ByVal valueHres As String)
        Try
            Select Case getHres
                Case ""
                    MessageBox.Show( _
                            "กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case "รหัสประจำร้านอาหาร"
                    ' Labels must match the text exactly, so a label with a stray space or a
                    ' different spelling falls through, and only the refresh runs.
                    RpH_res.DataTable1TableAdapter.FillBy(RpH_res.DataSet6.DataTable1, valueHres)
                Case "เลขที่ประวัติ"
                    RpH_res.DataTable1TableAdapter.FillBy1(RpH_res.DataSet6.DataTable1, valueHres)
                Case "ชื่อร้านอาหาร"
                    RpH_res.DataTable1TableAdapter.FillBy2(RpH_res.DataSet6.DataTable1, valueHres)

            End Select


        Catch ex As Exception
            MsgBox("ไม่พบข้อมูลที่ค้นหา")
        End Try
        RpH_res.ReportViewer1.RefreshReport()


    End Sub

End Class
