''' <summary>
''' Totals the individual F4806X, F4807C and F4807D records of one entity and writes those totals
''' into the entity's tblF4805 row for the matching source form type. The two public functions set
''' the module-level EntityID, and FillReturn also sets Connection, before calling one of three
''' private transfer routines. Each routine rebinds Connection to the connection passed in and reads
''' EntityID, so EntityID must be assigned before any of them runs. Each routine counts the entity's
''' existing forms of the type. With none it inserts a new tblF4805 row from the raw sums; otherwise
''' it loads the existing row, overwrites its document count and amounts, and saves it. Message
''' boxes report the outcome except when MyHostType is ReturnType.IEL.
''' </summary>
Module modTransfertoReturns

    ''' <summary>
    ''' Shared by all routines. Each private transfer routine overwrites it with its own connection
    ''' argument before wiring adapters, so it always holds the connection of the latest call.
    ''' </summary>
    Private Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Entity whose forms are totalled. TransferSub and TransferSub4807C concatenate it into their
    ''' SQL text, and TransferSub4807D passes it to its adapter, so it must be set by one of the
    ''' public functions first.
    ''' </summary>
    Private EntityID As Integer

    ''' <summary>
    ''' Created once when the module is first used. In this module it is only ever closed, in
    ''' FillReturn's error path.
    ''' </summary>
    Private progress As New VALRENO.Utilities.ProgressBar("Creating Returns", 0, 100, 1)
    ''' <summary>
    ''' Runs all four F4806 transfers on theConnection in the order A, B, C, D. An exception stops
    ''' the remaining types, is handed to MyErrorHandler and turns into a False result; otherwise
    ''' the result is True.
    ''' </summary>
    Public Function FillReturn(ByVal theConnection As OleDb.OleDbConnection, ByVal theEntityID As Integer, ByVal dateFrom As String, ByVal dateTo As String) As Boolean

        Connection = theConnection
        EntityID = theEntityID
        Dim dsF4805 As New dsClientData
        Try
            ' With every flag set, each type block runs in turn, and each can show its own message
            ' box.
            TransferSub(True, True, True, True, Connection)
        Catch ex As Exception
            ' Errors are reported here and converted to False rather than propagated to the
            ' caller.
            MyErrorHandler(ex)
            progress.Close()
            Return (False)

        End Try
        Return (True)

    End Function

    ''' <summary>
    ''' Runs exactly one transfer chosen by TypeOf480. An F4806 type goes through TransferSub with a
    ''' single flag set, and F4807C or F4807D goes to its dedicated routine. A value matching none
    ''' of the cases does nothing and still returns True.
    ''' </summary>
    Public Function FillReturnByTypeOf4806(ByVal EntID As Integer, ByVal dateFrom As String, ByVal dateTo As String, ByVal TypeOf480 As Integer, ByVal Conn As OleDb.OleDbConnection) As Boolean
        Try
            ' Connection is not assigned here; each routine sets it from Conn itself.
            EntityID = EntID
            Select Case TypeOf480
                Case DataLayer.FormType.F4806A
                    TransferSub(True, False, False, False, Conn)
                Case DataLayer.FormType.F4806B
                    TransferSub(False, True, False, False, Conn)
                Case DataLayer.FormType.F4806C
                    TransferSub(False, False, True, False, Conn)
                Case DataLayer.FormType.F4806D
                    TransferSub(False, False, False, True, Conn)
                Case DataLayer.FormType.F4807C
                    TransferSub4807C(Conn)
                Case DataLayer.FormType.F4807D
                    TransferSub4807D(Conn)
                Case Else

            End Select
        Catch ex As Exception
            ' Unlike FillReturn, the exception is dropped without calling MyErrorHandler, so the
            ' caller sees only False.
            Return (False)
        End Try

        Return (True)
    End Function

    ''' <summary>
    ''' Runs the enabled F4806 blocks in the order A, B, C, D, each independent of the others. Each
    ''' block reads one summary row for its F4806XType code ('2', '3', '5', 'X'), then inserts or
    ''' updates the tblF4805 row tagged with the matching DataLayer.FormType. The blocks differ
    ''' mainly in which With and Paid columns they add. A uses no With columns, so its withheld
    ''' amount is 0, and Paid01–09. B uses 01–10 of both, C uses 01–11 of both, and D uses With01–07
    ''' and Paid01–10.
    ''' </summary>
    Private Sub TransferSub(ByVal F4806A As Boolean, ByVal F4806B As Boolean, ByVal F4806C As Boolean, ByVal F4806D As Boolean, ByVal MyFileConnection As OleDb.OleDbConnection)

        Dim MyF As New VALRENO.Utilities.Functions
        Dim HIType As String = ""
        Dim dsF4806X As New dsTransferToReturn
        Dim dsF4805 As New dsClientData
        Dim tblF4805TableAdapter As dsClientDataTableAdapters.tblF4805TableAdapter
        Dim tblFormsTableAdapter As dsClientDataTableAdapters.tblFormsTableAdapter
        Dim da As OleDb.OleDbDataAdapter
        Dim sql As String
        ' Form type of the current block. It selects the existing-form count and the row located
        ' by GetFormId, and it is stored in newly inserted rows.
        Dim CalledFrom4805 As Integer = 0


        tblFormsTableAdapter = New dsClientDataTableAdapters.tblFormsTableAdapter
        tblF4805TableAdapter = New dsClientDataTableAdapters.tblF4805TableAdapter

        Connection = MyFileConnection
        ' Both adapters are pointed at the caller's connection, so counts, inserts and updates hit
        ' the same database as the summary query.
        tblFormsTableAdapter.Connection = MyFileConnection
        tblF4805TableAdapter.Connection = MyFileConnection

        ' Aggregate over one entity's F4806X rows of a single type; String.Format fills {0} with
        ' the type code in each block. With no GROUP BY it returns one row even when nothing
        ' matches, carrying FormsCount 0 and null sums. EntityID is concatenated here, so it is
        ' fixed for all four blocks of this call.
        sql = "SELECT SUM(qryF4806X_ElectronicFiling.F4806Paid01) AS F4806Paid01, SUM(qryF4806X_ElectronicFiling.F4806Paid02) AS F4806Paid02, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid03) AS F4806Paid03, SUM(qryF4806X_ElectronicFiling.F4806Paid04) AS F4806Paid04, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid05) AS F4806Paid05, SUM(qryF4806X_ElectronicFiling.F4806Paid06) AS F4806Paid06, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid07) AS F4806Paid07, SUM(qryF4806X_ElectronicFiling.F4806Paid08) AS F4806Paid08, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid09) AS F4806Paid09, SUM(qryF4806X_ElectronicFiling.F4806Paid10) AS F4806Paid10, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid11) AS F4806Paid11, SUM(qryF4806X_ElectronicFiling.F4806With01) AS F4806With01, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With02) AS F4806With02, SUM(qryF4806X_ElectronicFiling.F4806With03) AS F4806With03, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With04) AS F4806With04, SUM(qryF4806X_ElectronicFiling.F4806With05) AS F4806With05, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With06) AS F4806With06, SUM(qryF4806X_ElectronicFiling.F4806With07) AS F4806With07, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With08) AS F4806With08, SUM(qryF4806X_ElectronicFiling.F4806With09) AS F4806With09, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With10) AS F4806With10, SUM(qryF4806X_ElectronicFiling.F4806With11) AS F4806With11, " & _
       "COUNT(qryF4806X_ElectronicFiling.F4806XID) AS FormsCount " & _
       "FROM qryF4806X_ElectronicFiling WHERE qryF4806X_ElectronicFiling.EntityID = " & EntityID & " AND  qryF4806X_ElectronicFiling.F4806XType='{0}' "

        If F4806A Then
            HIType = "2"

            CalledFrom4805 = DataLayer.FormType.F4806A
            ' Existing forms of this type for the entity. Zero selects the insert path and any
            ' other count the update path.
            Dim NumberOfForms As Integer = tblFormsTableAdapter.CountFormsByFormType(EntityID, CalledFrom4805)
            da = New OleDb.OleDbDataAdapter(String.Format(sql, "2"), Connection)
            da.Fill(dsF4806X.tblSummary)
            If dsF4806X.tblSummary.Rows.Count > 0 Then
                ' Only the first row is read; the aggregate query produces just one.
                Dim F4806Summary As dsTransferToReturn.tblSummaryRow = DirectCast(dsF4806X.tblSummary.Rows(0), dsTransferToReturn.tblSummaryRow)
                If NumberOfForms = 0 Then
                    If F4806Summary.IsF4806Paid01Null = False Then
                        ' Argument order used throughout is: entity, two False flags, document
                        ' count, amount withheld (0 for type A), total paid, then the form type.
                        ' Sums are stored as returned, without MyF.Round. For example, two type 2
                        ' forms with Paid01 of 100 and 250 and Paid02 of 50 and 0 give Paid01 350
                        ' and Paid02 50; with every other Paid column summing to 0, the row gets
                        ' count 2 and total paid 400.
                        tblF4805TableAdapter.Insert(EntityID, False, False, F4806Summary.FormsCount, _
                                                      0, _
                                                      F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09, _
                                                      Nothing, "", CalledFrom4805, "")
                    Else
                        ' This warning exists only in type A's insert path; when their sums are
                        ' null, the B, C and D insert paths skip silently.
                        If MyHostType <> ReturnType.IEL Then
                            MsgBox("There is no information to transfer for 480.5. The 4806X form must be transfered first.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                        End If
                    End If

                Else
                    ' Loads the entity's existing tblF4805 row for this form type. The code relies
                    ' on GetFormId locating a row, because Rows(0) is read directly.
                    tblF4805TableAdapter.Fill(dsF4805.tblF4805, tblFormsTableAdapter.GetFormId(EntityID, CalledFrom4805))
                    Dim F4805Row As dsClientData.tblF4805Row = DirectCast(dsF4805.tblF4805.Rows(0), dsClientData.tblF4805Row)
                    ' The count is assigned before the checks below but is saved only when
                    ' FormsCount is above 0, since Update runs only on that path.
                    F4805Row.F4805NumberOfDocuments = F4806Summary.FormsCount ' NumberOfDocuments

                    If Not F4806Summary.IsFormsCountNull Then
                        If F4806Summary.FormsCount > 0 Then
                            F4805Row.F4805AmountWithheld = 0

                            ' Unlike the insert path, the update passes the total through
                            ' MyF.Round with the RoundBehavioINFO setting and 2.
                            F4805Row.F4805TotalAmountPaid = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09, 2)
                            ' Writes the modified row back through the same adapter that loaded
                            ' it.
                            tblF4805TableAdapter.Update(dsF4805.tblF4805)
                            If MyHostType <> ReturnType.IEL Then
                                MsgBox("Amounts transfered succesfully.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                            End If

                        Else
                            If MyHostType <> ReturnType.IEL Then
                                MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If F4806B Then
            HIType = "3"
            ' Same insert-or-update flow as type A, for type code '3' and
            ' DataLayer.FormType.F4806B.
            CalledFrom4805 = DataLayer.FormType.F4806B
            Dim NumberOfForms As Integer = tblFormsTableAdapter.CountFormsByFormType(EntityID, CalledFrom4805)


            da = New OleDb.OleDbDataAdapter(String.Format(sql, "3"), Connection)
            ' The table still holds the row from the previous block. Clearing it guarantees that
            ' Rows(0) after Fill is this type's summary and not one left behind from type A.
            dsF4806X.tblSummary.Clear()
            da.Fill(dsF4806X.tblSummary)
            If dsF4806X.tblSummary.Rows.Count > 0 Then
                Dim F4806Summary As dsTransferToReturn.tblSummaryRow = DirectCast(dsF4806X.tblSummary.Rows(0), dsTransferToReturn.tblSummaryRow)
                If NumberOfForms = 0 Then
                    ' A null Paid01 sum means no type 3 forms exist for the entity, so nothing is
                    ' inserted.
                    If F4806Summary.IsF4806Paid01Null = False Then
                        ' Type B stores With01–10 as the withheld amount and Paid01–10 as the
                        ' total paid.
                        tblF4805TableAdapter.Insert(EntityID, False, False, F4806Summary.FormsCount, _
                                                  F4806Summary.F4806With01 + F4806Summary.F4806With02 + F4806Summary.F4806With03 + F4806Summary.F4806With04 + F4806Summary.F4806With05 + F4806Summary.F4806With06 + F4806Summary.F4806With07 + F4806Summary.F4806With08 + F4806Summary.F4806With09 + F4806Summary.F4806With10, _
                                                  F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09 + F4806Summary.F4806Paid10, _
                                                  Nothing, "", CalledFrom4805, "")
                    End If
                Else
                    tblF4805TableAdapter.Fill(dsF4805.tblF4805, tblFormsTableAdapter.GetFormId(EntityID, CalledFrom4805))
                    Dim F4805Row As dsClientData.tblF4805Row = DirectCast(dsF4805.tblF4805.Rows(0), dsClientData.tblF4805Row)
                    F4805Row.F4805NumberOfDocuments = F4806Summary.FormsCount ' NumberOfDocuments

                    If Not F4806Summary.IsFormsCountNull Then
                        If F4806Summary.FormsCount > 0 Then
                            ' The same ten With columns are added here, then passed through
                            ' MyF.Round before saving.
                            F4805Row.F4805AmountWithheld = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806With01 + F4806Summary.F4806With02 + F4806Summary.F4806With03 + F4806Summary.F4806With04 + F4806Summary.F4806With05 + F4806Summary.F4806With06 + F4806Summary.F4806With07 + F4806Summary.F4806With08 + F4806Summary.F4806With09 + F4806Summary.F4806With10, 2)

                            F4805Row.F4805TotalAmountPaid = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09 + F4806Summary.F4806Paid10, 2)
                            tblF4805TableAdapter.Update(dsF4805.tblF4805)
                            If MyHostType <> ReturnType.IEL Then
                                MsgBox("Amounts transfered succesfully.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                            End If

                        Else
                            If MyHostType <> ReturnType.IEL Then
                                MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If F4806C Then
            HIType = "5"
            ' Type code '5' maps to DataLayer.FormType.F4806C.
            CalledFrom4805 = DataLayer.FormType.F4806C
            Dim NumberOfForms As Integer = tblFormsTableAdapter.CountFormsByFormType(EntityID, CalledFrom4805)
            da = New OleDb.OleDbDataAdapter(String.Format(sql, "5"), Connection)
            ' Cleared for the same reason as in type B, so Rows(0) belongs to type '5'.
            dsF4806X.tblSummary.Clear()
            da.Fill(dsF4806X.tblSummary)
            If dsF4806X.tblSummary.Rows.Count > 0 Then
                Dim F4806Summary As dsTransferToReturn.tblSummaryRow = DirectCast(dsF4806X.tblSummary.Rows(0), dsTransferToReturn.tblSummaryRow)
                If NumberOfForms = 0 Then
                    ' Likewise, no type 5 forms leave Paid01 null and nothing is inserted.
                    If F4806Summary.IsF4806Paid01Null = False Then
                        ' Type C is the only block using all eleven With and Paid columns.
                        tblF4805TableAdapter.Insert(EntityID, False, False, F4806Summary.FormsCount, _
                                                 F4806Summary.F4806With01 + F4806Summary.F4806With02 + F4806Summary.F4806With03 + F4806Summary.F4806With04 + F4806Summary.F4806With05 + F4806Summary.F4806With06 + F4806Summary.F4806With07 + F4806Summary.F4806With08 + F4806Summary.F4806With09 + F4806Summary.F4806With10 + F4806Summary.F4806With11, _
                                                 F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09 + F4806Summary.F4806Paid10 + F4806Summary.F4806Paid11, _
                                                 Nothing, "", CalledFrom4805, "")
                    End If
                Else
                    tblF4805TableAdapter.Fill(dsF4805.tblF4805, tblFormsTableAdapter.GetFormId(EntityID, CalledFrom4805))
                    Dim F4805Row As dsClientData.tblF4805Row = DirectCast(dsF4805.tblF4805.Rows(0), dsClientData.tblF4805Row)
                    F4805Row.F4805NumberOfDocuments = F4806Summary.FormsCount ' NumberOfDocuments

                    If Not F4806Summary.IsFormsCountNull Then
                        If F4806Summary.FormsCount > 0 Then
                            ' Eleven With columns, matching the insert path above.
                            F4805Row.F4805AmountWithheld = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806With01 + F4806Summary.F4806With02 + F4806Summary.F4806With03 + F4806Summary.F4806With04 + F4806Summary.F4806With05 + F4806Summary.F4806With06 + F4806Summary.F4806With07 + F4806Summary.F4806With08 + F4806Summary.F4806With09 + F4806Summary.F4806With10 + F4806Summary.F4806With11, 2)

                            F4805Row.F4805TotalAmountPaid = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09 + F4806Summary.F4806Paid10 + F4806Summary.F4806Paid11, 2)
                            tblF4805TableAdapter.Update(dsF4805.tblF4805)
                            If MyHostType <> ReturnType.IEL Then
                                MsgBox("Amounts transfered succesfully.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                            End If

                        Else
                            If MyHostType <> ReturnType.IEL Then
                                MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If F4806D Then
            ' Type code 'X' maps to DataLayer.FormType.F4806D.
            HIType = "X"
            CalledFrom4805 = DataLayer.FormType.F4806D
            Dim NumberOfForms As Integer = tblFormsTableAdapter.CountFormsByFormType(EntityID, CalledFrom4805)
            da = New OleDb.OleDbDataAdapter(String.Format(sql, "X"), Connection)
            dsF4806X.tblSummary.Clear()
            da.Fill(dsF4806X.tblSummary)
            If dsF4806X.tblSummary.Rows.Count > 0 Then
                Dim F4806Summary As dsTransferToReturn.tblSummaryRow = DirectCast(dsF4806X.tblSummary.Rows(0), dsTransferToReturn.tblSummaryRow)
                ' Type D tests Paid01 before the form count. When no 'X' forms exist, neither the
                ' insert nor the update runs, and an existing row keeps its old amounts and count.
                If F4806Summary.IsF4806Paid01Null = False Then
                    If NumberOfForms = 0 Then
                        ' Type D adds only With01–07 for the withheld amount but Paid01–10 for the
                        ' total paid.
                        tblF4805TableAdapter.Insert(EntityID, False, False, F4806Summary.FormsCount, _
                                                      F4806Summary.F4806With01 + F4806Summary.F4806With02 + F4806Summary.F4806With03 + F4806Summary.F4806With04 + F4806Summary.F4806With05 + F4806Summary.F4806With06 + F4806Summary.F4806With07, _
                                                      F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09 + F4806Summary.F4806Paid10, _
                                                      Nothing, "", CalledFrom4805, "")
                    Else
                        tblF4805TableAdapter.Fill(dsF4805.tblF4805, tblFormsTableAdapter.GetFormId(EntityID, CalledFrom4805))
                        Dim F4805Row As dsClientData.tblF4805Row = DirectCast(dsF4805.tblF4805.Rows(0), dsClientData.tblF4805Row)
                        F4805Row.F4805NumberOfDocuments = F4806Summary.FormsCount ' NumberOfDocuments

                        If Not F4806Summary.IsFormsCountNull Then
                            If F4806Summary.FormsCount > 0 Then
                                ' Seven With columns, consistent with the insert path.
                                F4805Row.F4805AmountWithheld = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806With01 + F4806Summary.F4806With02 + F4806Summary.F4806With03 + F4806Summary.F4806With04 + F4806Summary.F4806With05 + F4806Summary.F4806With06 + F4806Summary.F4806With07, 2)

                                F4805Row.F4805TotalAmountPaid = MyF.Round(My.Settings.RoundBehavioINFO, F4806Summary.F4806Paid01 + F4806Summary.F4806Paid02 + F4806Summary.F4806Paid03 + F4806Summary.F4806Paid04 + F4806Summary.F4806Paid05 + F4806Summary.F4806Paid06 + F4806Summary.F4806Paid07 + F4806Summary.F4806Paid08 + F4806Summary.F4806Paid09 + F4806Summary.F4806Paid10, 2)
                                tblF4805TableAdapter.Update(dsF4805.tblF4805)
                                If MyHostType <> ReturnType.IEL Then
                                    MsgBox("Amounts transfered succesfully.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                                End If

                            Else
                                If MyHostType <> ReturnType.IEL Then
                                    MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                                End If
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Totals the entity's F4807C records and writes them to the tblF4805 row for
    ''' DataLayer.FormType.F4807C using the same insert-or-update pattern as TransferSub. The sum of
    ''' Paid4–Paid11 goes to the F4805AmountWithheld column and Paid13 to F4805TotalAmountPaid, on
    ''' both the insert and the update path.
    ''' </summary>
    Private Sub TransferSub4807C(ByVal MyFileConnection As OleDb.OleDbConnection)
        Dim MyF As New VALRENO.Utilities.Functions
        Dim dsF4805 As New dsClientData

        Dim dsTransFer As New dsTransferToReturn
        Dim tblF4805TableAdapter As dsClientDataTableAdapters.tblF4805TableAdapter
        Dim NumberOfForms As Integer
        Dim tblFormsTableAdapter As dsClientDataTableAdapters.tblFormsTableAdapter
        tblFormsTableAdapter = New dsClientDataTableAdapters.tblFormsTableAdapter
        tblF4805TableAdapter = New dsClientDataTableAdapters.tblF4805TableAdapter
        Connection = MyFileConnection
        tblFormsTableAdapter.Connection = Connection
        tblF4805TableAdapter.Connection = Connection
        ' Inner joins with tblPayees and tblBasicInfo keep only records whose PayeeID and EntityID
        ' have matches. Grouping by the company fields means that, unlike the F4806 query, no row
        ' comes back when nothing qualifies, which leads to the final message.
        Dim da As New OleDb.OleDbDataAdapter("SELECT     COUNT(qryF4807C_ElectronicFiling.F4807CID) AS FormCount, " & _
        "SUM(qryF4807C_ElectronicFiling.Paid4) AS Paid4, SUM(qryF4807C_ElectronicFiling.Paid5) AS Paid5, " & _
        "SUM(qryF4807C_ElectronicFiling.Paid6) AS Paid6, SUM(qryF4807C_ElectronicFiling.Paid7) AS Paid7, " & _
        "SUM(qryF4807C_ElectronicFiling.Paid8) AS Paid8, SUM(qryF4807C_ElectronicFiling.Paid9) AS Paid9, " & _
        "SUM(qryF4807C_ElectronicFiling.Paid10) AS Paid10, SUM(qryF4807C_ElectronicFiling.Paid11) AS Paid11, " & _
        "SUM(qryF4807C_ElectronicFiling.Paid13) AS Paid13, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, " & _
        "tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, " & _
        "tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTypeofBusiness, " & _
        "tblBasicInfo.CompanyTaxYear " & _
        "FROM         ((qryF4807C_ElectronicFiling INNER JOIN " & _
        "tblPayees ON qryF4807C_ElectronicFiling.PayeeID = tblPayees.PayeeID) INNER JOIN " & _
        "tblBasicInfo ON qryF4807C_ElectronicFiling.EntityID = tblBasicInfo.EntityID) " & _
        "WHERE     (qryF4807C_ElectronicFiling.EntityID = " & EntityID & ") " & _
        "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, " & _
        "tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, " & _
        "tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTypeofBusiness, " & _
        "tblBasicInfo.CompanyTaxYear", Connection)

        ' Zero existing F4807C forms selects the insert path below.
        NumberOfForms = tblFormsTableAdapter.CountFormsByFormType(EntityID, DataLayer.FormType.F4807C)
        da.Fill(dsTransFer.tblSummary7C)
        If dsTransFer.tblSummary7C.Rows.Count > 0 Then
            ' Only the first group row is read.
            Dim F7C As dsTransferToReturn.tblSummary7CRow = DirectCast(dsTransFer.tblSummary7C.Rows(0), dsTransferToReturn.tblSummary7CRow)
            Dim AmountWithheld As Decimal = 0
            Dim PaidTaxesToPenn As Decimal = 0
            ' Paid13 alone becomes AmountWithheld, and Paid4 through Paid11 form PaidTaxesToPenn;
            ' Paid12 is not selected. For example, Paid4 10, Paid5 20 and the rest 0 give
            ' PaidTaxesToPenn 30.
            AmountWithheld = F7C.Paid13
            PaidTaxesToPenn = F7C.Paid4 + F7C.Paid5 + F7C.Paid6 + F7C.Paid7 + F7C.Paid8 + F7C.Paid9 + F7C.Paid10 + F7C.Paid11
            If NumberOfForms = 0 Then
                ' PaidTaxesToPenn goes in the fifth argument, the withheld position in the F4806
                ' calls, and AmountWithheld in the sixth, the total-paid position. No rounding is
                ' applied on insert.
                tblF4805TableAdapter.Insert(EntityID, False, False, F7C.FormCount, _
                                          PaidTaxesToPenn, _
                                          AmountWithheld, Nothing, "", DataLayer.FormType.F4807C, "")
            Else
                tblF4805TableAdapter.Fill(dsF4805.tblF4805, tblFormsTableAdapter.GetFormId(EntityID, DataLayer.FormType.F4807C))
                Dim F4805Row As dsClientData.tblF4805Row = DirectCast(dsF4805.tblF4805.Rows(0), dsClientData.tblF4805Row)
                ' As in TransferSub, the new count is saved only if FormCount is above 0.
                F4805Row.F4805NumberOfDocuments = F7C.FormCount
                If Not F7C.IsFormCountNull Then
                    If F7C.FormCount > 0 Then
                        ' Same mapping as the insert: PaidTaxesToPenn becomes F4805AmountWithheld
                        ' and AmountWithheld becomes F4805TotalAmountPaid, each passed through
                        ' MyF.Round.
                        F4805Row.F4805AmountWithheld = MyF.Round(My.Settings.RoundBehavioINFO, PaidTaxesToPenn, 2)
                        F4805Row.F4805TotalAmountPaid = MyF.Round(My.Settings.RoundBehavioINFO, AmountWithheld, 2)
                        tblF4805TableAdapter.Update(dsF4805.tblF4805)
                    Else
                        If MyHostType <> ReturnType.IEL Then
                            MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                        End If
                        Exit Sub
                    End If
                End If
            End If

        Else
            ' Reached when the grouped query returns no row for the entity.
            If MyHostType <> ReturnType.IEL Then
                MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same insert-or-update pattern as TransferSub4807C for DataLayer.FormType.F4807D. Its totals
    ''' come from the tblSummary7D table adapter instead of inline SQL.
    ''' </summary>
    Private Sub TransferSub4807D(ByVal MyFileConnection As OleDb.OleDbConnection)
        Dim MyF As New VALRENO.Utilities.Functions
        Dim dsF4805 As New dsClientData

        Dim dsTransFer As New dsTransferToReturn
        Dim tblF4805TableAdapter As dsClientDataTableAdapters.tblF4805TableAdapter
        Dim NumberOfForms As Integer
        Dim tblFormsTableAdapter As dsClientDataTableAdapters.tblFormsTableAdapter
        tblFormsTableAdapter = New dsClientDataTableAdapters.tblFormsTableAdapter
        tblF4805TableAdapter = New dsClientDataTableAdapters.tblF4805TableAdapter
        Connection = MyFileConnection
        tblFormsTableAdapter.Connection = Connection
        tblF4805TableAdapter.Connection = Connection
        NumberOfForms = tblFormsTableAdapter.CountFormsByFormType(EntityID, DataLayer.FormType.F4807D)
        ' The adapter uses the shared Connection, set from MyFileConnection above.
        Dim tbl7D As New dsTransferToReturnTableAdapters.tblSummary7DTableAdapter
        tbl7D.Connection = Connection
        ' This summary is filled for this entity only, and its first row is taken as its totals.
        tbl7D.Fill(dsTransFer.tblSummary7D, EntityID)
        If dsTransFer.tblSummary7D.Rows.Count > 0 Then
            Dim F7D As dsTransferToReturn.tblSummary7DRow = DirectCast(dsTransFer.tblSummary7D.Rows(0), dsTransferToReturn.tblSummary7DRow)
            Dim AmountWithheld As Decimal = 0
            Dim PaidTaxesToPenn As Decimal = 0

            ' Line01Tot through Line10Tot are added into AmountWithheld, while PaidTaxesToPenn
            ' stays 0. So F4805AmountWithheld receives 0 and F4805TotalAmountPaid the line total.
            ' For example, Line01Tot 500 and Line02Tot 125 with the rest 0 give a total paid of
            ' 625.
            AmountWithheld = F7D.Line01Tot + F7D.Line02Tot + F7D.Line03Tot + F7D.Line04Tot + F7D.Line05Tot + F7D.Line06Tot + F7D.Line07Tot + F7D.Line08Tot + F7D.Line09Tot + F7D.Line10Tot
            PaidTaxesToPenn = 0
            If NumberOfForms = 0 Then
                ' Inserted unrounded, with 0 in the withheld position.
                tblF4805TableAdapter.Insert(EntityID, False, False, F7D.FormCount, _
                                          PaidTaxesToPenn, _
                                          AmountWithheld, Nothing, "", DataLayer.FormType.F4807D, "")
            Else
                tblF4805TableAdapter.Fill(dsF4805.tblF4805, tblFormsTableAdapter.GetFormId(EntityID, DataLayer.FormType.F4807D))
                Dim F4805Row As dsClientData.tblF4805Row = DirectCast(dsF4805.tblF4805.Rows(0), dsClientData.tblF4805Row)
                ' The count is saved only when FormCount is above 0, as in the other routines.
                F4805Row.F4805NumberOfDocuments = F7D.FormCount
                If Not F7D.IsFormCountNull Then
                    If F7D.FormCount > 0 Then
                        ' Rounds the zero withheld amount and the line total with MyF.Round before
                        ' saving.
                        F4805Row.F4805AmountWithheld = MyF.Round(My.Settings.RoundBehavioINFO, PaidTaxesToPenn, 2)
                        F4805Row.F4805TotalAmountPaid = MyF.Round(My.Settings.RoundBehavioINFO, AmountWithheld, 2)
                        tblF4805TableAdapter.Update(dsF4805.tblF4805)
                    Else
                        If MyHostType <> ReturnType.IEL Then
                            MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                        End If
                        Exit Sub
                    End If

                End If
            End If

        Else
            ' Reached when the summary adapter returns no row for the entity.
            If MyHostType <> ReturnType.IEL Then
                MsgBox("The are no forms to transfer.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            End If

        End If
    End Sub
End Module
