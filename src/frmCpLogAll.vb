' Shows one of many preset Crystal Reports in a single viewer form, picking the report by the
' numeric global gReportKing. On load the form first tries to make gDefaultPrinter the Windows
' default printer through WMI. It then fills one table of the typed DataSet1 through its table
' adapter using the filter values in gLogAllParam, overwrites up to four header text objects from
' gLogAllText, binds DataSet1 to the report and, for some reports, sets the HIP parameter to
' gLocalIP. ReflashReport reruns the same load path, and CloseRPT releases the chosen report, the
' viewer and the dataset, so CloseRPT has to come after any refresh. Errors are written to EvLog
' instead of being raised to the caller.
Imports System.Management
Imports System.Data.SqlClient
''' <summary>
''' Form holding CrystalReportViewer1, one report instance per report kind and one table adapter per
''' DataSet1 table. The same gReportKing value selects the matching report in both the load and the
''' close paths, so a new report kind needs a case in each of the two Select blocks.
''' </summary>
Public Class frmCPLogAll
    ''' <summary>
    ''' Runs on form load and again from ReflashReport. It reads neither sender nor e, which is why
    ''' ReflashReport can pass Nothing for both. Every case follows the same order: point the viewer
    ''' at the report, fill the table, patch the header text, bind the dataset, then set parameters
    ''' where the report uses them.
    ''' </summary>
    Private Sub frmCPLogAll_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The printer switch has its own Try, so the report is still built even if this step
            ' throws. The Boolean result is discarded, so a name that matches no installed printer
            ' leaves the default printer unchanged and writes no log entry.
            Call SetDefaultPrinter(gDefaultPrinter)
        Catch ex As Exception
            ' The error2 tag marks printer-setup failures, keeping them apart from the error1
            ' entries written by the outer report Try below.
            EvLog.WriteEntry("frmCRLogAll Load error2 = " & ex.Message.ToString)
        End Try
        ' Any exception not caught by an inner Try, for example a failing Fill, leaves this Select
        ' and is logged as error1. By then ReportSource may already point at the report while no
        ' data source has been set on it.
        Try
            ' Only the listed values do anything: the cases present are 1 to 17, 111 to 117, 206,
            ' 301 to 304, 307, 413, 414, 416 and 901. A gReportKing outside that set leaves the
            ' viewer without a report and writes no log entry. CloseRPT lists the same values.
            Select Case gReportKing
                ' Case 1 passes six filter values, gLogAllParam(0) to (5), fills four header
                ' objects and is one of the cases that sets the HIP parameter.
                Case 1
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_ParkLogAll1
                    ' The arguments are positional, so their order must match the order of the
                    ' adapter query's parameters, and the values in gLogAllParam are passed on
                    ' without checks here. A typed adapter clears FinalData before filling unless
                    ' ClearBeforeFill was turned off, so a refresh replaces the rows rather than
                    ' appending to them.
                    Me.FinalDataTableAdapter.Fill(Me.DataSet1.FinalData, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2), gLogAllParam(3), gLogAllParam(4), gLogAllParam(5))
                    ' Header patching sits in its own Try. A missing or wrongly typed report
                    ' object stops the remaining header text from being set, but execution still
                    ' reaches the SetDataSource call below.
                    Try
                        ' Index i of this array pairs with gLogAllText(i): slot 0 is Text21, 1 is
                        ' Text23, 2 is Text24 and 3 is Text25. ReportObjects returns a general
                        ' ReportObject, and storing it in a TextObject element relies on an
                        ' implicit narrowing conversion that throws if the object is of another
                        ' kind.
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_ParkLogAll1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_ParkLogAll1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_ParkLogAll1.ReportDefinition.ReportObjects("Text24")
                        ReportText(3) = CrystalReport_ParkLogAll1.ReportDefinition.ReportObjects("Text25")
                        ' An empty entry keeps the text designed into the report. Example: with
                        ' gLogAllText holding Title, an empty string, From and To, Text21 shows
                        ' Title, Text23 keeps its design-time text, Text24 shows From and Text25
                        ' shows To. gLogAllText needs at least four entries here; a shorter array
                        ' throws inside this Try and the later headers stay as designed.
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        ' Every branch of this language switch is empty, so in each mode a header
                        ' failure is dropped without a message or a log entry, and execution
                        ' continues with binding the data.
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    ' SetDataSource hands the whole DataSet1 to the report, which reads the tables
                    ' it was designed against. The table filled above is the one holding fresh
                    ' rows for this call.
                    Me.CrystalReport_ParkLogAll1.SetDataSource(Me.DataSet1)
                    ' HIP receives gLocalIP after the data source is bound. Only cases 1, 4, 6, 7,
                    ' 15 and 206 set this parameter.
                    Me.CrystalReport_ParkLogAll1.SetParameterValue("HIP", gLocalIP)
                ' Case 2 filters FinalDataSc by two values and patches only Text21 and Text23, so
                ' gLogAllText(2) and (3) are not read. No HIP parameter is set.
                Case 2
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_ParkLogStatistics1
                    ' Only gLogAllParam(0) and (1) are used, so any later entries left over from
                    ' another report kind have no effect here.
                    Me.FinalDataScTableAdapter.Fill(Me.DataSet1.FinalDataSc, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_ParkLogStatistics1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_ParkLogStatistics1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_ParkLogStatistics1.SetDataSource(Me.DataSet1)
                ' Case 3 passes three filter values to FinalCheck and patches Text21, Text23 and
                ' Text24 from the first three gLogAllText entries.
                Case 3
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalCheck1
                    Me.FinalCheckTableAdapter.Fill(Me.DataSet1.FinalCheck, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalCheck1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalCheck1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_FinalCheck1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalCheck1.SetDataSource(Me.DataSet1)
                ' Case 4 passes four filter values to MemberLog. Its fourth header slot is Text8
                ' instead of Text25, so gLogAllText(3) lands in a differently named object than in
                ' cases 1, 14 and 16. This report also sets HIP and has the InitReport handler
                ' below.
                Case 4
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_MemberLog1
                    Me.MemberLogTableAdapter.Fill(Me.DataSet1.MemberLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2), gLogAllParam(3))
                    Try
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_MemberLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_MemberLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_MemberLog1.ReportDefinition.ReportObjects("Text24")
                        ' Text8 takes the slot that other four-header cases give to Text25.
                        ReportText(3) = CrystalReport_MemberLog1.ReportDefinition.ReportObjects("Text8")
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_MemberLog1.SetDataSource(Me.DataSet1)
                    Me.CrystalReport_MemberLog1.SetParameterValue("HIP", gLocalIP)
                ' Case 5 filters MemberLogSc by two values and patches two headers, Text21 and
                ' Text23; no parameter is set.
                Case 5
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_MemberLogSc1
                    Me.MemberLogScTableAdapter.Fill(Me.DataSet1.MemberLogSc, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_MemberLogSc1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_MemberLogSc1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_MemberLogSc1.SetDataSource(Me.DataSet1)
                ' Case 6 filters UserData by the single value gLogAllParam(0) and patches only
                ' Text21. Case 206 fills the same table with the same adapter and differs only in
                ' the report it shows.
                Case 6
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_UserData1
                    Me.UserDataTableAdapter.Fill(Me.DataSet1.UserData, gLogAllParam(0))
                    Try
                        ' Declaring ReportText(0) gives a one-element array, so the loop below
                        ' runs only for index 0.
                        Dim ReportText(0) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_UserData1.ReportDefinition.ReportObjects("Text21")
                        For i = 0 To 0
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_UserData1.SetDataSource(Me.DataSet1)
                    Me.CrystalReport_UserData1.SetParameterValue("HIP", gLocalIP)
                ' Case 7 fills UserInfo1 with no filter arguments, so gLogAllParam is not read.
                ' Its single header slot is Text30 instead of Text21, and it still sets HIP.
                Case 7
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_UserInfo1
                    Me.UserInfo1TableAdapter.Fill(Me.DataSet1.UserInfo1)
                    Try
                        Dim ReportText(0) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_UserInfo1.ReportDefinition.ReportObjects("Text30")
                        For i = 0 To 0
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_UserInfo1.SetDataSource(Me.DataSet1)
                    Me.CrystalReport_UserInfo1.SetParameterValue("HIP", gLocalIP)
                ' Cases 8 to 11 share one shape: two filter values, gLogAllParam(0) and (1),
                ' headers Text21 and Text23, and no parameter. Only the table, the adapter and the
                ' report differ.
                Case 8
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalDate_ByDay1
                    Me.FinalData_ByDayTableAdapter.Fill(Me.DataSet1.FinalData_ByDay, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalDate_ByDay1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalDate_ByDay1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalDate_ByDay1.SetDataSource(Me.DataSet1)
                ' Case 9 fills FinalData_ByDay_ByMode with the same two filter values as case 8
                ' and shows it in the ByDay_ByMode report.
                Case 9
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalDate_ByDay_ByMode1
                    Me.FinalData_ByDay_ByModeTableAdapter.Fill(Me.DataSet1.FinalData_ByDay_ByMode, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalDate_ByDay_ByMode1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalDate_ByDay_ByMode1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalDate_ByDay_ByMode1.SetDataSource(Me.DataSet1)
                ' Case 10 pairs the FinalData_ByMode table with the ByMode_Total report, so table
                ' and report names differ here.
                Case 10
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalDate_ByMode_Total1
                    Me.FinalData_ByModeTableAdapter.Fill(Me.DataSet1.FinalData_ByMode, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalDate_ByMode_Total1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalDate_ByMode_Total1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalDate_ByMode_Total1.SetDataSource(Me.DataSet1)
                ' Case 11 fills FinalData_ByMonth with two filter values and binds it to the
                ' ByMonth report.
                Case 11
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalDate_ByMonth1
                    Me.FinalData_ByMonthTableAdapter.Fill(Me.DataSet1.FinalData_ByMonth, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalDate_ByMonth1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalDate_ByMonth1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalDate_ByMonth1.SetDataSource(Me.DataSet1)
                ' Case 12 fills FinalData_InTime_Cs with three filter values but shows the
                ' LogIn_Sc report. Table and report names do not line up, so both must be matched
                ' by hand when editing.
                Case 12
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalData_LogIn_Sc1
                    FinalData_InTime_CsTableAdapter.Fill(Me.DataSet1.FinalData_InTime_Cs, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalData_LogIn_Sc1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalData_LogIn_Sc1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_FinalData_LogIn_Sc1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalData_LogIn_Sc1.SetDataSource(Me.DataSet1)
                ' Case 13 passes three filter values to FinalData_UseTime_Cs and patches three
                ' headers, Text21, Text23 and Text24.
                Case 13
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_FinalData_UseTime_Cs1
                    Me.FinalData_UseTime_CsTableAdapter.Fill(Me.DataSet1.FinalData_UseTime_Cs, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_FinalData_UseTime_Cs1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_FinalData_UseTime_Cs1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_FinalData_UseTime_Cs1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_FinalData_UseTime_Cs1.SetDataSource(Me.DataSet1)
                ' Case 14 has the same shape as case 1 without HIP: four filter values and four
                ' headers, Text21, Text23, Text24 and Text25. Case 414 repeats it for CoinLog31.
                Case 14
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_CoinLog1
                    Me.CoinLogTableAdapter.Fill(Me.DataSet1.CoinLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2), gLogAllParam(3))
                    Try
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_CoinLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_CoinLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_CoinLog1.ReportDefinition.ReportObjects("Text24")
                        ReportText(3) = CrystalReport_CoinLog1.ReportDefinition.ReportObjects("Text25")
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_CoinLog1.SetDataSource(Me.DataSet1)
                ' Case 15 filters UnLegal by two values, patches two headers and sets HIP.
                Case 15
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_UnLegal1
                    Me.UnLegalTableAdapter.Fill(Me.DataSet1.UnLegal, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_UnLegal1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_UnLegal1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_UnLegal1.SetDataSource(Me.DataSet1)
                    Me.CrystalReport_UnLegal1.SetParameterValue("HIP", gLocalIP)
                ' Case 16 passes four filter values to InsertCoinLog and fills four headers. Case
                ' 416 mirrors it against InsertCoinLog31.
                Case 16
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_InsertCoinLog1
                    Me.InsertCoinLogTableAdapter.Fill(Me.DataSet1.InsertCoinLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2), gLogAllParam(3))
                    Try
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_InsertCoinLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_InsertCoinLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_InsertCoinLog1.ReportDefinition.ReportObjects("Text24")
                        ReportText(3) = CrystalReport_InsertCoinLog1.ReportDefinition.ReportObjects("Text25")
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_InsertCoinLog1.SetDataSource(Me.DataSet1)
                ' Case 17 filters SupplyCoinLog by three values and patches Text21, Text23 and
                ' Text24.
                Case 17
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_SupplyCoinLog1
                    Me.SupplyCoinLogTableAdapter.Fill(Me.DataSet1.SupplyCoinLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_SupplyCoinLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_SupplyCoinLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_SupplyCoinLog1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_SupplyCoinLog1.SetDataSource(Me.DataSet1)
                ' Case 111 fills InvoiceData through InvoiceDataTableAdapter1 with two filter
                ' values.
                Case 111
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_Invoice1
                    Me.InvoiceDataTableAdapter1.Fill(Me.DataSet1.InvoiceData, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_Invoice1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_Invoice1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_Invoice1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_Invoice1.SetDataSource(Me.DataSet1)
                ' Case 112 fills InvoiceData1 with two filter values for the InvoiceByDate report
                ' and patches two headers.
                Case 112
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_InvoiceByDate1
                    Me.InvoiceData1TableAdapter.Fill(Me.DataSet1.InvoiceData1, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_InvoiceByDate1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_InvoiceByDate1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_InvoiceByDate1.SetDataSource(Me.DataSet1)
                ' Case 113 passes three filter values to PaperMoneyLog. Case 413 repeats this
                ' shape against PaperMoneyLog3.
                Case 113
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_PaperMoneyLog1
                    Me.PaperMoneyLogTableAdapter.Fill(Me.DataSet1.PaperMoneyLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_PaperMoneyLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_PaperMoneyLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_PaperMoneyLog1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_PaperMoneyLog1.SetDataSource(Me.DataSet1)
                ' Case 114 filters RemoteLog by two values and patches Text21 and Text23.
                Case 114
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_RemoteLog1
                    Me.RemoteLogTableAdapter.Fill(Me.DataSet1.RemoteLog, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_RemoteLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_RemoteLog1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_RemoteLog1.SetDataSource(Me.DataSet1)
                ' Case 115 filters DisCountLog by three values and patches three headers. Case 307
                ' repeats this shape for DisCountLog_Net.
                Case 115
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_DisCountLog1
                    Me.DisCountLogTableAdapter.Fill(Me.DataSet1.DisCountLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_DisCountLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_DisCountLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_DisCountLog1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_DisCountLog1.SetDataSource(Me.DataSet1)
                ' Case 116 fills Invoice_ByMonth with two filter values for the InvoiceByMonth
                ' report.
                Case 116
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_InvoiceByMonth1
                    Me.Invoice_ByMonthTableAdapter.Fill(Me.DataSet1.Invoice_ByMonth, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_InvoiceByMonth1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_InvoiceByMonth1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_InvoiceByMonth1.SetDataSource(Me.DataSet1)
                ' Case 117 filters TokenMoneyLog by three values and patches three headers.
                Case 117
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_TokenMoneyLog1
                    Me.TokenMoneyLogTableAdapter.Fill(Me.DataSet1.TokenMoneyLog, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_TokenMoneyLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_TokenMoneyLog1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_TokenMoneyLog1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_TokenMoneyLog1.SetDataSource(Me.DataSet1)

                ' Case 206 reuses the case 6 query, UserData filtered by gLogAllParam(0), but
                ' shows the photo variant of the report. It sets HIP as well.
                Case 206
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_UserData_Photo1
                    Me.UserDataTableAdapter.Fill(Me.DataSet1.UserData, gLogAllParam(0))
                    Try
                        Dim ReportText(0) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_UserData_Photo1.ReportDefinition.ReportObjects("Text21")
                        For i = 0 To 0
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_UserData_Photo1.SetDataSource(Me.DataSet1)
                    Me.CrystalReport_UserData_Photo1.SetParameterValue("HIP", gLocalIP)
                ' Case 301 fills EInvoiceLog with two filter values. Its header catch is the only
                ' one that reacts in a language mode.
                Case 301
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_EInvoiceLog1
                    Me.EInvoiceLogTableAdapter.Fill(Me.DataSet1.EInvoiceLog, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_EInvoiceLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_EInvoiceLog1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                                ' In CHT mode the header exception text is shown in a modal
                                ' message box, so loading waits until the user dismisses it. The
                                ' other modes drop the exception as in every other case.
                                MsgBox(ex.Message.ToString)
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_EInvoiceLog1.SetDataSource(Me.DataSet1)
                ' Case 302 fills EInvoiceLog_ByMonth with two filter values for the
                ' EInvoiceByMonth report.
                Case 302
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_EInvoiceByMonth1
                    Me.EInvoiceLog_ByMonthTableAdapter.Fill(Me.DataSet1.EInvoiceLog_ByMonth, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_EInvoiceByMonth1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_EInvoiceByMonth1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_EInvoiceByMonth1.SetDataSource(Me.DataSet1)
                ' Case 303 filters EInvoice_ErrLog by two values and patches two headers.
                Case 303
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_EInvoice_ErrLog1
                    Me.EInvoice_ErrLogTableAdapter.Fill(Me.DataSet1.EInvoice_ErrLog, gLogAllParam(0), gLogAllParam(1))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_EInvoice_ErrLog1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_EInvoice_ErrLog1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_EInvoice_ErrLog1.SetDataSource(Me.DataSet1)
                ' Case 304 passes only one filter value to EInvoiceInfo but still patches two
                ' headers, so gLogAllText(1) is used even though gLogAllParam(1) is not.
                Case 304
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_EInvoiceInfo1
                    Me.EInvoiceInfoTableAdapter.Fill(Me.DataSet1.EInvoiceInfo, gLogAllParam(0))
                    Try
                        Dim ReportText(1) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_EInvoiceInfo1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_EInvoiceInfo1.ReportDefinition.ReportObjects("Text23")
                        For i = 0 To 1
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_EInvoiceInfo1.SetDataSource(Me.DataSet1)
                ' Case 307 passes three filter values to DisCountLog_Net and patches Text21,
                ' Text23 and Text24.
                Case 307
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_DisCountLog_Net1
                    Me.DisCountLog_NetTableAdapter.Fill(Me.DataSet1.DisCountLog_Net, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_DisCountLog_Net1.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_DisCountLog_Net1.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_DisCountLog_Net1.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_DisCountLog_Net1.SetDataSource(Me.DataSet1)

                ' Case 901 has no filter arguments, no header patching and no parameter:
                ' CalBilling is filled whole and bound to CalCilling_Detail1. Any failure here
                ' goes straight to the outer error1 log.
                Case 901
                    Me.CrystalReportViewer1.ReportSource = CalCilling_Detail1
                    Me.CalBillingTableAdapter.Fill(Me.DataSet1.CalBilling)
                    Me.CalCilling_Detail1.SetDataSource(Me.DataSet1)

                ' Case 413 uses the same filters and headers as case 113 but reads PaperMoneyLog3
                ' into the PaperMoneyLog31 report.
                Case 413
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_PaperMoneyLog311
                    Me.PaperMoneyLog3TableAdapter.Fill(Me.DataSet1.PaperMoneyLog3, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2))
                    Try
                        Dim ReportText(2) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_PaperMoneyLog311.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_PaperMoneyLog311.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_PaperMoneyLog311.ReportDefinition.ReportObjects("Text24")
                        For i = 0 To 2
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_PaperMoneyLog311.SetDataSource(Me.DataSet1)
                ' Case 414 takes four filter values for CoinLog31, like case 14.
                Case 414
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_CoinLog311
                    Me.CoinLog31TableAdapter.Fill(Me.DataSet1.CoinLog31, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2), gLogAllParam(3))
                    Try
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_CoinLog311.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_CoinLog311.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_CoinLog311.ReportDefinition.ReportObjects("Text24")
                        ReportText(3) = CrystalReport_CoinLog311.ReportDefinition.ReportObjects("Text25")
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_CoinLog311.SetDataSource(Me.DataSet1)
                ' Case 416 takes four filter values for InsertCoinLog31, like case 16.
                Case 416
                    Me.CrystalReportViewer1.ReportSource = CrystalReport_InsertCoinLog31
                    Me.InsertCoinLog31TableAdapter.Fill(Me.DataSet1.InsertCoinLog31, gLogAllParam(0), gLogAllParam(1), gLogAllParam(2), gLogAllParam(3))
                    Try
                        Dim ReportText(3) As CrystalDecisions.CrystalReports.Engine.TextObject
                        ReportText(0) = CrystalReport_InsertCoinLog31.ReportDefinition.ReportObjects("Text21")
                        ReportText(1) = CrystalReport_InsertCoinLog31.ReportDefinition.ReportObjects("Text23")
                        ReportText(2) = CrystalReport_InsertCoinLog31.ReportDefinition.ReportObjects("Text24")
                        ReportText(3) = CrystalReport_InsertCoinLog31.ReportDefinition.ReportObjects("Text25")
                        For i = 0 To 3
                            If gLogAllText(i) <> "" Then
                                ReportText(i).Text = gLogAllText(i)
                            End If
                        Next
                    Catch ex As Exception
                        Select Case gLanguageMode
                            Case "CHT"
                            Case "CHS"
                            Case "EN"
                            Case Else

                        End Select

                    End Try
                    Me.CrystalReport_InsertCoinLog31.SetDataSource(Me.DataSet1)
            End Select
        Catch ex As Exception
            ' Only the exception message is recorded. The stack trace and the gReportKing value
            ' that failed are not written to the log.
            EvLog.WriteEntry("frmCRLogAll Load error1 = " & ex.Message.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Shared, so it can be called without a form instance. It queries WMI for every installed
    ''' printer, makes the first one whose name equals PrinterName the Windows default, and returns
    ''' True only when such a printer was found and the call did not throw. Any exception, including
    ''' WMI being unavailable, yields False.
    ''' </summary>
    Public Shared Function SetDefaultPrinter(PrinterName As String) As Boolean
        Try
            'Select Printers from WMI Object Collections
            Using searcher As New ManagementObjectSearcher("Select * from Win32_Printer"), printers As ManagementObjectCollection = searcher.Get

                ' Declared outside the loop so For Each can reuse it; each element is disposed in
                ' the Finally below.
                Dim PrinterObject As ManagementObject
                ' Stays False unless a name match is found. That is also the result for an empty
                ' printer list or a PrinterName that matches nothing.
                Dim PrinterFound As Boolean = False


                ' Walks the collection returned by searcher.Get. The Using statement disposes both
                ' the searcher and the collection when the block ends.
                For Each PrinterObject In printers

                    Try
                        ' VB string equality on the WMI name property, so PrinterName must match
                        ' the name as WMI reports it, including a network printer's server prefix.
                        ' A printer whose name property is null makes ToString throw, and the
                        ' outer Catch turns that into False.
                        If (PrinterObject("name").ToString() = PrinterName) Then

                            ' Passing Nothing calls the WMI method with no input parameters. Its
                            ' return value is not examined, so only a thrown exception counts as
                            ' failure.
                            PrinterObject.InvokeMethod("SetDefaultPrinter", Nothing)
                            PrinterFound = True
                            ' Exit For still runs the Finally, so the matching object is disposed
                            ' before the loop ends.
                            Exit For

                        End If
                    Finally
                        ' Releases each WMI object as soon as it has been examined instead of
                        ' holding all of them until the collection is gone.
                        PrinterObject.Dispose()
                    End Try

                Next
                ' Returning from inside Using disposes the searcher and the collection first.
                Return PrinterFound
            End Using
        Catch ex As Exception
            ' Every error collapses to False, so callers cannot tell a missing printer from a WMI
            ' failure.
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the current report by rerunning the load routine. It picks up the current values of
    ''' gReportKing, gLogAllParam and gLogAllText and tries the printer switch again. It must not
    ''' follow CloseRPT: after that the viewer field is Nothing and DataSet1 is disposed, so every
    ''' case fails at its first step and the failure is only logged as error1.
    ''' </summary>
    Public Sub ReflashReport()
        frmCPLogAll_Load(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Empty handler wired to the InitReport event of the case 4 report. Code placed here runs
    ''' whenever that report object initializes.
    ''' </summary>
    Private Sub CrystalReport_MemberLog1_InitReport(sender As Object, e As EventArgs) Handles CrystalReport_MemberLog1.InitReport

    End Sub

    ''' <summary>
    ''' Releases what the load routine created, choosing the report by gReportKing at the time of
    ''' this call. The value must still be the one used to load; if it changed in between, a
    ''' different report instance is closed and the displayed one stays open. After the report, the
    ''' viewer and DataSet1 are torn down and a full garbage collection is forced.
    ''' </summary>
    Public Sub CloseRPT()
        Try
            ' Lists the same report kinds as the load routine. A value with no case skips straight
            ' to the viewer and dataset cleanup below.
            Select Case gReportKing
                Case 1
                    ' Close releases the loaded report document before Dispose frees the component
                    ' itself; the same pair repeats for every case.
                    CrystalReport_ParkLogAll1.Close()
                    CrystalReport_ParkLogAll1.Dispose()
                Case 2
                    CrystalReport_ParkLogStatistics1.Close()
                    CrystalReport_ParkLogStatistics1.Dispose()
                Case 3
                    Me.CrystalReport_FinalCheck1.Close()
                    Me.CrystalReport_FinalCheck1.Dispose()
                Case 4
                    Me.CrystalReport_MemberLog1.Close()
                    Me.CrystalReport_MemberLog1.Dispose()
                Case 5
                    Me.CrystalReport_MemberLogSc1.Close()
                    Me.CrystalReport_MemberLogSc1.Dispose()
                Case 6
                    Me.CrystalReport_UserData1.Close()
                    Me.CrystalReport_UserData1.Dispose()
                Case 7
                    Me.CrystalReport_UserInfo1.Close()
                    Me.CrystalReport_UserInfo1.Dispose()
                Case 8
                    Me.CrystalReport_FinalDate_ByDay1.Close()
                    Me.CrystalReport_FinalDate_ByDay1.Dispose()
                Case 9
                    Me.CrystalReport_FinalDate_ByDay_ByMode1.Close()
                    Me.CrystalReport_FinalDate_ByDay_ByMode1.Dispose()
                Case 10
                    Me.CrystalReport_FinalDate_ByMode_Total1.Close()
                    Me.CrystalReport_FinalDate_ByMode_Total1.Dispose()
                Case 11
                    Me.CrystalReport_FinalDate_ByMonth1.Close()
                    Me.CrystalReport_FinalDate_ByMonth1.Dispose()
                Case 12
                    Me.CrystalReport_FinalData_LogIn_Sc1.Close()
                    Me.CrystalReport_FinalData_LogIn_Sc1.Dispose()
                Case 13
                    Me.CrystalReport_FinalData_UseTime_Cs1.Close()
                    Me.CrystalReport_FinalData_UseTime_Cs1.Dispose()
                Case 14
                    Me.CrystalReport_CoinLog1.Close()
                    Me.CrystalReport_CoinLog1.Dispose()
                Case 15
                    Me.CrystalReport_UnLegal1.Close()
                    Me.CrystalReport_UnLegal1.Dispose()
                Case 16
                    Me.CrystalReport_InsertCoinLog1.Close()
                    Me.CrystalReport_InsertCoinLog1.Dispose()
                Case 17
                    Me.CrystalReport_SupplyCoinLog1.Close()
                    Me.CrystalReport_SupplyCoinLog1.Dispose()
                Case 111
                    Me.CrystalReport_Invoice1.Close()
                    Me.CrystalReport_Invoice1.Dispose()
                Case 112
                    Me.CrystalReport_InvoiceByDate1.Close()
                    Me.CrystalReport_InvoiceByDate1.Dispose()
                Case 113
                    Me.CrystalReport_PaperMoneyLog1.Close()
                    Me.CrystalReport_PaperMoneyLog1.Dispose()
                Case 114
                    Me.CrystalReport_RemoteLog1.Close()
                    Me.CrystalReport_RemoteLog1.Dispose()
                Case 115
                    Me.CrystalReport_DisCountLog1.Close()
                    Me.CrystalReport_DisCountLog1.Dispose()
                Case 116
                    Me.CrystalReport_InvoiceByMonth1.Close()
                    Me.CrystalReport_InvoiceByMonth1.Dispose()
                Case 117
                    Me.CrystalReport_TokenMoneyLog1.Close()
                    Me.CrystalReport_TokenMoneyLog1.Dispose()
                Case 206
                    Me.CrystalReport_UserData_Photo1.Close()
                    Me.CrystalReport_UserData_Photo1.Dispose()
                Case 301
                    Me.CrystalReport_EInvoiceLog1.Close()
                    Me.CrystalReport_EInvoiceLog1.Dispose()
                Case 302
                    Me.CrystalReport_EInvoiceByMonth1.Close()
                    Me.CrystalReport_EInvoiceByMonth1.Dispose()
                Case 303
                    Me.CrystalReport_EInvoice_ErrLog1.Close()
                    Me.CrystalReport_EInvoice_ErrLog1.Dispose()
                Case 304
                    Me.CrystalReport_EInvoiceInfo1.Close()
                    Me.CrystalReport_EInvoiceInfo1.Dispose()
                Case 307
                    Me.CrystalReport_DisCountLog_Net1.Close()
                    Me.CrystalReport_DisCountLog_Net1.Dispose()
                Case 901
                    Me.CalCilling_Detail1.Close()
                    Me.CalCilling_Detail1.Dispose()
                Case 413
                    Me.CrystalReport_PaperMoneyLog311.Close()
                    Me.CrystalReport_PaperMoneyLog311.Dispose()
                Case 414
                    Me.CrystalReport_CoinLog311.Close()
                    Me.CrystalReport_CoinLog311.Dispose()
                Case 416
                    Me.CrystalReport_InsertCoinLog31.Close()
                    Me.CrystalReport_InsertCoinLog31.Dispose()
            End Select
            ' Each cleanup step has its own empty Catch, so one failure does not stop the later
            ' steps.
            Try
                ' The viewer is detached from the report before it is disposed, and the field is
                ' then cleared so the form holds no reference to the disposed control.
                CrystalReportViewer1.ReportSource = Nothing
                CrystalReportViewer1.Dispose()
                CrystalReportViewer1 = Nothing
            Catch ex As Exception
            End Try
            Try
                ' Clear removes all rows from every table before Dispose. After this the dataset
                ' cannot back a reload.
                DataSet1.Clear()
                DataSet1.Dispose()
            Catch ex As Exception
            End Try
            Try
                ' Collect, wait for finalizers, then collect again. The second pass reclaims
                ' objects whose finalizers ran during the wait, which the first pass could only
                ' queue.
                GC.Collect()
                GC.WaitForPendingFinalizers()
                GC.Collect()
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form, then disposes it explicitly, which also covers a form shown with
    ''' ShowDialog, since Close alone does not dispose such a form. CloseRPT is not called on this
    ''' path, so its report-specific Close calls are not made here.
    ''' </summary>
    Private Sub 關閉ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
        Me.Dispose()
        ' A single collection without waiting for finalizers, lighter than the three-step sequence
        ' in CloseRPT.
        GC.Collect()
    End Sub

End Class
