''' <summary>
''' Fills the single tblF48030 row for one entity with rounded amounts and saves it back.
''' TransferFromReturns takes the amounts from totals over the entity's type '5'
''' qryF4806X_ElectronicFiling records, while TransferFromTransactions takes them from per-caption
''' and per-month detail rows. Both functions follow the same path: they get the connection and
''' entity ID from the passed return object according to MyHostType, load any saved row for that
''' entity, then edit it in place or create a new one. They round every amount to two decimals
''' through the shared cls instance and My.Settings.RoundBehaviorINFO. Each returns True only after
''' the adapter's Update completes; missing source data shows a message and returns False, and
''' exceptions inside the Try go to MyErrorHandler and also return False.
''' </summary>
Module modTransferToReturn

    ''' <summary>
    ''' One helper instance shared by both functions for every rounding call, created once for the
    ''' module's lifetime.
    ''' </summary>
    Private cls As New VALRENO.Utilities.Functions

    Public Function TransferFromReturns(ByVal TaxReturn As Object) As Boolean

        Dim cnMain As OleDb.OleDbConnection
        Dim dsReturns As dsTransferToReturn
        Dim intEntityID As Int32

        Dim Row48030 As dsTransferToReturn.tblF48030Row

        Dim taF48030 As dsTransferToReturnTableAdapters.tblF48030TableAdapter

        Dim daTransfer As OleDb.OleDbDataAdapter

        Dim Rows As dsTransferToReturn.tblSummaryRow

        ' ANNUAL and PARENT get their own casts, and every other host type is treated as IEL. A
        ' mismatched object raises InvalidCastException here, which is before the Try, so it
        ' reaches the caller instead of MyErrorHandler.
        If MyHostType = ReturnType.ANNUAL Then
            Dim annRet As AnnualTaxReturn = DirectCast(TaxReturn, AnnualTaxReturn)
            cnMain = annRet.FileConnection
            intEntityID = annRet.EntityID

        ElseIf MyHostType = ReturnType.PARENT Then
            Dim infRet As InformativeTaxReturn = DirectCast(TaxReturn, InformativeTaxReturn)
            cnMain = infRet.FileConnection
            intEntityID = infRet.EntityID
        Else
            Dim ielRet As IELTaxReturn = DirectCast(TaxReturn, IELTaxReturn)
            cnMain = ielRet.FileConnection
            intEntityID = ielRet.EntityID
        End If


        dsReturns = New dsTransferToReturn
        taF48030 = New dsTransferToReturnTableAdapters.tblF48030TableAdapter

        ' Sums each of the 11 paid and 11 withheld columns across every type '5' record of the
        ' entity and counts the records. With no GROUP BY, the query returns one row even when
        ' nothing matches, and in that case the SUM columns are NULL. The entity ID is an Int32,
        ' so only digits are concatenated into the WHERE clause.
        daTransfer = New System.Data.OleDb.OleDbDataAdapter("SELECT SUM(qryF4806X_ElectronicFiling.F4806Paid01) AS F4806Paid01, SUM(qryF4806X_ElectronicFiling.F4806Paid02) AS F4806Paid02, SUM(qryF4806X_ElectronicFiling.F4806Paid03) AS F4806Paid03, SUM(qryF4806X_ElectronicFiling.F4806Paid04) AS F4806Paid04, SUM(qryF4806X_ElectronicFiling.F4806Paid05) AS F4806Paid05, SUM(qryF4806X_ElectronicFiling.F4806Paid06) AS F4806Paid06, SUM(qryF4806X_ElectronicFiling.F4806Paid07) AS F4806Paid07, SUM(qryF4806X_ElectronicFiling.F4806Paid08) AS F4806Paid08, SUM(qryF4806X_ElectronicFiling.F4806Paid09) AS F4806Paid09, SUM(qryF4806X_ElectronicFiling.F4806Paid10) AS F4806Paid10, SUM(qryF4806X_ElectronicFiling.F4806Paid11) AS F4806Paid11, SUM(qryF4806X_ElectronicFiling.F4806With01) AS F4806With01, SUM(qryF4806X_ElectronicFiling.F4806With02) AS F4806With02, SUM(qryF4806X_ElectronicFiling.F4806With03) AS F4806With03, SUM(qryF4806X_ElectronicFiling.F4806With04) AS F4806With04, SUM(qryF4806X_ElectronicFiling.F4806With05) AS F4806With05, SUM(qryF4806X_ElectronicFiling.F4806With06) AS F4806With06, SUM(qryF4806X_ElectronicFiling.F4806With07) AS F4806With07, SUM(qryF4806X_ElectronicFiling.F4806With08) AS F4806With08, SUM(qryF4806X_ElectronicFiling.F4806With09) AS F4806With09, SUM(qryF4806X_ElectronicFiling.F4806With10) AS F4806With10, SUM(qryF4806X_ElectronicFiling.F4806With11) AS F4806With11, COUNT(qryF4806X_ElectronicFiling.F4806XID) AS FormsCount " & _
                            "FROM qryF4806X_ElectronicFiling " & _
                            "WHERE qryF4806X_ElectronicFiling.EntityID = " & intEntityID & " AND  qryF4806X_ElectronicFiling.F4806XType='5' ", cnMain)

        ' The typed adapter is pointed at the return's own file connection; daTransfer already
        ' received the same connection in its constructor.
        taF48030.Connection = cnMain

        Try

            ' Loads the entity's saved F48030 row, if one exists, so the transfer can update it
            ' instead of inserting a duplicate.
            taF48030.Fill(dsReturns.tblF48030, intEntityID)

            daTransfer.Fill(dsReturns.tblSummary)

            ' Guards the empty result set; an aggregate query normally still yields one row, so
            ' the FormsCount test below is the check that catches no matching records.
            If dsReturns.tblSummary.Rows.Count = 0 Then
                MsgBox("There are no returns to transfer.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return False
            End If

            Rows = DirectCast(dsReturns.tblSummary.Rows(0), dsTransferToReturn.tblSummaryRow)

            ' Must come before any sum is read, because with zero matching forms the sum columns
            ' hold NULL rather than 0.
            If Rows.FormsCount = 0 Then
                MsgBox("There are no returns to transfer.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return False
            End If

            ' A new row stays detached from the table until the add step after the With block, so
            ' the row count here also tells that step whether the row is new.
            If dsReturns.tblF48030.Rows.Count = 0 Then
                Row48030 = dsReturns.tblF48030.NewtblF48030Row
            Else
                Row48030 = DirectCast(dsReturns.tblF48030.Rows(0), dsTransferToReturn.tblF48030Row)
            End If

            With Row48030

                ' Set on both new and reused rows so the saved row always belongs to the entity
                ' being transferred.
                .EntityID = intEntityID

                .F48030_C1_L01 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid01, 2)
                .F48030_C1_L02 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid02, 2)
                .F48030_C1_L03 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid03, 2)
                .F48030_C1_L04 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid04, 2)
                .F48030_C1_L05 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid05, 2)
                .F48030_C1_L06 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid06, 2)
                .F48030_C1_L07 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid07, 2)
                .F48030_C1_L08 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid08, 2)
                .F48030_C1_L09 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid09, 2)
                .F48030_C1_L10 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid10, 2)
                .F48030_C1_L11 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806Paid11, 2)

                ' Column 2 takes the matching withheld totals, line for line.
                .F48030_C2_L01 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With01, 2)
                .F48030_C2_L02 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With02, 2)
                .F48030_C2_L03 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With03, 2)
                .F48030_C2_L04 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With04, 2)
                .F48030_C2_L05 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With05, 2)
                .F48030_C2_L06 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With06, 2)
                .F48030_C2_L07 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With07, 2)
                .F48030_C2_L08 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With08, 2)
                .F48030_C2_L09 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With09, 2)
                .F48030_C2_L10 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With10, 2)
                .F48030_C2_L11 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With11, 2)

                ' Only non-IEL hosts copy the withheld totals into column 5 as well. For an IEL
                ' host, column 5 keeps whatever the loaded row held, or the new row's default.
                If MyHostType <> ReturnType.IEL Then

                    .F48030_C5_L01 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With01, 2)
                    .F48030_C5_L02 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With02, 2)
                    .F48030_C5_L03 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With03, 2)
                    .F48030_C5_L04 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With04, 2)
                    .F48030_C5_L05 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With05, 2)
                    .F48030_C5_L06 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With06, 2)
                    .F48030_C5_L07 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With07, 2)
                    .F48030_C5_L08 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With08, 2)
                    .F48030_C5_L09 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With09, 2)
                    .F48030_C5_L10 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With10, 2)
                    .F48030_C5_L11 = cls.Round(My.Settings.RoundBehaviorINFO, Rows.F4806With11, 2)

                End If

            End With

            ' Only a newly created row is added; a row taken from Rows(0) already belongs to the
            ' table, and adding it again would raise an exception.
            If dsReturns.tblF48030.Rows.Count = 0 Then dsReturns.tblF48030.Rows.Add(Row48030)

            ' Update sends an INSERT for an added row or an UPDATE for a modified one; any further
            ' loaded rows are unchanged and so are not written.
            taF48030.Update(dsReturns.tblF48030)

            ' True means the row has been written to the database, not just changed in memory.
            Return True

        Catch ex As Exception

            ' Any failure while filling, reading or updating ends here. Changes already made to
            ' the in-memory row are dropped with the dataset.
            MyErrorHandler(ex)
            Return False

        End Try

    End Function

    Public Function TransferFromTransactions(ByVal TaxReturn As Object) As Boolean

        Dim cnMain As OleDb.OleDbConnection
        Dim dsReturns As dsTransferToReturn
        Dim intEntityID As Int32

        Dim Row48030 As dsTransferToReturn.tblF48030Row

        Dim taF48030 As dsTransferToReturnTableAdapters.tblF48030TableAdapter
        Dim taPart1 As dsTransferToReturnTableAdapters.qryF4806C_Detail_Part1TableAdapter
        Dim taPart2 As dsTransferToReturnTableAdapters.qryF4806C_Detail_Part2TableAdapter

        ' Only ANNUAL gets its own cast, and every other host type is cast as
        ' InformativeTaxReturn. An IEL return object therefore fails the cast here, outside the
        ' Try.
        If MyHostType = ReturnType.ANNUAL Then
            Dim annRet As AnnualTaxReturn = DirectCast(TaxReturn, AnnualTaxReturn)
            cnMain = annRet.FileConnection
            intEntityID = annRet.EntityID

        Else
            Dim infRet As InformativeTaxReturn = DirectCast(TaxReturn, InformativeTaxReturn)
            cnMain = infRet.FileConnection
            intEntityID = infRet.EntityID
        End If

        dsReturns = New dsTransferToReturn
        taF48030 = New dsTransferToReturnTableAdapters.tblF48030TableAdapter
        taPart1 = New dsTransferToReturnTableAdapters.qryF4806C_Detail_Part1TableAdapter
        taPart2 = New dsTransferToReturnTableAdapters.qryF4806C_Detail_Part2TableAdapter

        ' All three adapters share the return's connection so that they read from, and write to,
        ' the same file.
        taF48030.Connection = cnMain
        taPart1.Connection = cnMain
        taPart2.Connection = cnMain

        Try

            ' The saved row is loaded first so that an existing row is overwritten rather than
            ' duplicated.
            taF48030.Fill(dsReturns.tblF48030, intEntityID)
            taPart1.Fill(dsReturns.qryF4806C_Detail_Part1, intEntityID)
            taPart2.Fill(dsReturns.qryF4806C_Detail_Part2, intEntityID)

            ' The method stops only when both detail sets are empty; if just one has rows, the
            ' other's fields stay at the zeros set below.
            If dsReturns.qryF4806C_Detail_Part1.Rows.Count = 0 And dsReturns.qryF4806C_Detail_Part2.Rows.Count = 0 Then

                MsgBox("There are no transactions to transfer.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return False

            End If

            ' Same reuse rule as in TransferFromReturns: the first saved row is edited, or else a
            ' new detached row is created.
            If dsReturns.tblF48030.Rows.Count = 0 Then Row48030 = dsReturns.tblF48030.NewtblF48030Row Else Row48030 = DirectCast(dsReturns.tblF48030.Rows(0), dsTransferToReturn.tblF48030Row)

            With Row48030

                .EntityID = intEntityID

                ' Every field is zeroed before the loops run, so a caption or month missing from
                ' the detail ends up as 0. Without this, values from an earlier transfer or
                ' earlier edits would stay in place.
                .F48030_C1_L01 = 0D
                .F48030_C1_L02 = 0D
                .F48030_C1_L03 = 0D
                .F48030_C1_L04 = 0D
                .F48030_C1_L05 = 0D
                .F48030_C1_L06 = 0D
                .F48030_C1_L07 = 0D
                .F48030_C1_L08 = 0D
                .F48030_C1_L09 = 0D
                .F48030_C1_L10 = 0D
                .F48030_C1_L11 = 0D

                .F48030_C2_L01 = 0D
                .F48030_C2_L02 = 0D
                .F48030_C2_L03 = 0D
                .F48030_C2_L04 = 0D
                .F48030_C2_L05 = 0D
                .F48030_C2_L06 = 0D
                .F48030_C2_L07 = 0D
                .F48030_C2_L08 = 0D
                .F48030_C2_L09 = 0D
                .F48030_C2_L10 = 0D
                .F48030_C2_L11 = 0D

                ' Unlike TransferFromReturns, column 5 is always reset and filled here, whatever
                ' the host type.
                .F48030_C5_L01 = 0D
                .F48030_C5_L02 = 0D
                .F48030_C5_L03 = 0D
                .F48030_C5_L04 = 0D
                .F48030_C5_L05 = 0D
                .F48030_C5_L06 = 0D
                .F48030_C5_L07 = 0D
                .F48030_C5_L08 = 0D
                .F48030_C5_L09 = 0D
                .F48030_C5_L10 = 0D
                .F48030_C5_L11 = 0D

                .TaxPaid01 = 0D
                .TaxPaid02 = 0D
                .TaxPaid03 = 0D
                .TaxPaid04 = 0D
                .TaxPaid05 = 0D
                .TaxPaid06 = 0D
                .TaxPaid07 = 0D
                .TaxPaid08 = 0D
                .TaxPaid09 = 0D
                .TaxPaid10 = 0D
                .TaxPaid11 = 0D
                .TaxPaid12 = 0D
                .TaxPaidTotal = 0D

                .TaxWith01 = 0D
                .TaxWith02 = 0D
                .TaxWith03 = 0D
                .TaxWith04 = 0D
                .TaxWith05 = 0D
                .TaxWith06 = 0D
                .TaxWith07 = 0D
                .TaxWith08 = 0D
                .TaxWith09 = 0D
                .TaxWith10 = 0D
                .TaxWith11 = 0D
                .TaxWith12 = 0D
                .TaxWithTotal = 0D

                .TaxDep01 = 0D
                .TaxDep02 = 0D
                .TaxDep03 = 0D
                .TaxDep04 = 0D
                .TaxDep05 = 0D
                .TaxDep06 = 0D
                .TaxDep07 = 0D
                .TaxDep08 = 0D
                .TaxDep09 = 0D
                .TaxDep10 = 0D
                .TaxDep11 = 0D
                .TaxDep12 = 0D
                .TaxDepTotal = 0D


                ' Values are assigned, not added up, so if two rows share a CaptionNumber the
                ' later one wins, and caption numbers outside 1 to 11 are ignored. For example,
                ' CaptionNumber 3 with AmountBilled 500.00 and AmountWithheld 50.00 gives C1_L03 =
                ' 500.00, and C2_L03 and C5_L03 both = 50.00.
                For Each Trans As dsTransferToReturn.qryF4806C_Detail_Part1Row In dsReturns.qryF4806C_Detail_Part1.Rows

                    ' Each case writes the billed amount to column 1 and the same withheld amount
                    ' to both columns 2 and 5.
                    Select Case Trans.CaptionNumber

                        Case 1
                            .F48030_C1_L01 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L01 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L01 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 2
                            .F48030_C1_L02 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L02 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L02 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 3
                            .F48030_C1_L03 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L03 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L03 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 4
                            .F48030_C1_L04 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L04 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L04 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 5
                            .F48030_C1_L05 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L05 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L05 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 6
                            .F48030_C1_L06 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L06 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L06 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 7
                            .F48030_C1_L07 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L07 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L07 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 8
                            .F48030_C1_L08 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L08 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L08 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 9
                            .F48030_C1_L09 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L09 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L09 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 10
                            .F48030_C1_L10 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L10 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L10 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 11
                            .F48030_C1_L11 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .F48030_C2_L11 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .F48030_C5_L11 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)

                    End Select

                Next

                ' TransMonth 1 to 12 selects the month. Billed goes to TaxPaid, and withheld goes
                ' to both TaxWith and TaxDep, so every month's deposit equals its withholding.
                ' Months outside 1 to 12 are skipped, and a repeated month keeps the last row.
                For Each Trans As dsTransferToReturn.qryF4806C_Detail_Part2Row In dsReturns.qryF4806C_Detail_Part2.Rows

                    Select Case Trans.TransMonth

                        Case 1
                            .TaxPaid01 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith01 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep01 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 2
                            .TaxPaid02 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith02 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep02 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 3
                            .TaxPaid03 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith03 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep03 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 4
                            .TaxPaid04 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith04 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep04 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 5
                            .TaxPaid05 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith05 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep05 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 6
                            .TaxPaid06 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith06 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep06 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 7
                            .TaxPaid07 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith07 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep07 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 8
                            .TaxPaid08 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith08 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep08 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 9
                            .TaxPaid09 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith09 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep09 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 10
                            .TaxPaid10 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith10 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep10 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 11
                            .TaxPaid11 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith11 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep11 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                        Case 12
                            .TaxPaid12 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountBilled, 2)
                            .TaxWith12 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)
                            .TaxDep12 = cls.Round(My.Settings.RoundBehaviorINFO, Trans.AmountWithheld, 2)

                    End Select

                Next

                ' The totals add the already rounded monthly figures and round the sum again. For
                ' example, month 1 at 100.00 and month 2 at 250.50, with the rest at 0, give
                ' TaxPaidTotal = 350.50.
                .TaxPaidTotal = cls.Round(My.Settings.RoundBehaviorINFO, .TaxPaid01 + .TaxPaid02 + .TaxPaid03 + .TaxPaid04 + .TaxPaid05 + .TaxPaid06 + .TaxPaid07 + .TaxPaid08 + .TaxPaid09 + .TaxPaid10 + .TaxPaid11 + .TaxPaid12, 2)
                .TaxWithTotal = cls.Round(My.Settings.RoundBehaviorINFO, .TaxWith01 + .TaxWith02 + .TaxWith03 + .TaxWith04 + .TaxWith05 + .TaxWith06 + .TaxWith07 + .TaxWith08 + .TaxWith09 + .TaxWith10 + .TaxWith11 + .TaxWith12, 2)
                ' The withheld total is copied instead of summing TaxDep01 to TaxDep12; the result
                ' is the same because each monthly deposit was set to the monthly withholding.
                .TaxDepTotal = .TaxWithTotal

            End With

            ' The zero count means the row was created above and is not yet in the table; a reused
            ' row must not be added again.
            If dsReturns.tblF48030.Rows.Count = 0 Then dsReturns.tblF48030.Rows.Add(Row48030)

            ' This writes back the whole rebuilt row, so every field in it, including the zeroed
            ' ones, replaces what was saved.
            taF48030.Update(dsReturns.tblF48030)

            Return True

        Catch ex As Exception

            ' Failures from the fills, the loops or Update all end here, and the row in memory is
            ' discarded with the dataset.
            MyErrorHandler(ex)
            Return False

        End Try

    End Function

End Module
