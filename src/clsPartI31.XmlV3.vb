Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports EvsaTia.clsGlobal
Imports EvsaTia.clsXml
Imports EvsaTia.ST3V3

Partial Public Class clsPartI31
    Implements INotifyPropertyChanged

#Region "Part I Service tax Ver3"

    ''' <summary>
    ''' Capital goods credit taken, read from the I3_2_2 group; a successful call returns three
    ''' elements for a monthly return and one otherwise.
    ''' </summary>
    Function getCapitalGoods_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 7
        'Capital goods

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            ' The variable is reused, but each block assigns a New instance before filling it, so
            ' every list entry is a separate object; filling the old reference after Add would
            ' overwrite a row already in the list.
            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            ' Only the exact Monthly value takes this branch; every other value of
            ' m_ReturnUnitPeriod falls to the single-row Else.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    ' The pairing is fixed: Fourth goes to JulJan, Fifth to AugFeb and Sixth to
                    ' SepMar, the same in every builder and in the shared helpers, so the periods
                    ' line up across all columns of the return.
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    ' Each Specified flag is set beside its value: DurationSpecified True marks
                    ' Duration as present, and DescriptionSpecified False marks Description as
                    ' absent, so numeric rows carry no description.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to a whole number with no group separators, for example 25000.6
                    ' becomes "25001" and 25000.4 becomes "25000", so the value goes out as a
                    ' plain integer string.
                    .Value = I3_2_2_Fourth.ToString("F0")
                End With

                ' The Add order fixes the element order of the returned array as JulJan, AugFeb,
                ' SepMar.
                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                ' The single row is still tagged JulJan but carries the Second value; Fourth to
                ' Sixth are not read on this path.
                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            ' ToArray copies the list into a new array sized to the rows actually added.
            Return InputServiceList.ToArray

        Catch ex As Exception

            ' The error is shown to the user and swallowed, so the caller never sees the
            ' exception.
            MessageBox.Show("getOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns whatever rows were added before the failure, which in monthly mode can be
            ' zero to two elements; the caller cannot tell a partial array from a full one by its
            ' type.
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Credit on other input services, from the I3_2_3 group, in the same three-row or one-row
    ''' layout as the capital goods builder.
    ''' </summary>
    Function getDirectInputServices_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 8
        'CENVAT credit on input service properly taken [other than (i) to (vi) above]

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, with I3_2_3_Fourth = 1200.49 this row's Value is "1200".
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_2_3_Second only.
                    .Value = I3_2_3_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getDirectInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On failure the partial list is returned, as in the other builders.
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Input service distributor credit, from the I3_2_4 group, with the same period layout.
    ''' </summary>
    Function getInputServiceDistributor_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 9

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_2_4_Second only.
                    .Value = I3_2_4_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getDirectInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds one array from the I3_2_5 group, even though the comment below names two columns; the
    ''' period layout is unchanged.
    ''' </summary>
    Function getPaymentLtuInterUnitTransfer_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 10 , 11

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_2_5_Second only.
                    .Value = I3_2_5_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getPaymentLtuInterUnitTransfer_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Other credit taken, from the I3_2_6 group; its free-text description is built separately by
    ''' getTakenSpecifys_Ver3.
    ''' </summary>
    Function getOtherCreditTaken_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 12

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_2_6_Second only.
                    .Value = I3_2_6_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getDirectInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Unlike the numeric builders, this one does not test m_ReturnUnitPeriod and always builds
    ''' exactly one JulJan row, holding text rather than a number.
    ''' </summary>
    Function getTakenSpecifys_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()

        'Col 12

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_SPEC)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_SPEC = Nothing

            myService = New ST3V3.T_GENERAL_DATA_SPEC

            ' If OtherCreditTakenDetails is Nothing the Trim call fails, the row is never added
            ' and the catch returns an empty array.
            With myService
                .Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim strips leading and trailing whitespace from the free-text details.
                .Value = OtherCreditTakenDetails.Trim
            End With

            InputServiceList.Add(myService)

            ' A successful call returns a one-element array.
            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getTakenSpecifys_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds the total credit taken rows. ST3V3.T_GENERAL_DATA_FOUR has no Description member, so only
    ''' Duration and Value are set. The month order and field selection are the same as in the other
    ''' column builders.
    ''' </summary>
    Function getTotalCreditTaken_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()

        'Col 13

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_FOUR)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_FOUR = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_FOUR

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    ' F0 applies here as in the other builders: a total of 98765.5 stored in
                    ' I3_2_7_Fourth would go out with no decimals.
                    .Value = I3_2_7_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_FOUR

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_2_7_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_FOUR

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_2_7_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_FOUR

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    ' The non-monthly total row reads I3_2_7_Second only.
                    .Value = I3_2_7_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getTotalCreditTaken_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Assembles the credit-utilised block by calling the payment and utilisation builders and
    ''' storing each array in its matching CREDITUTILIZED member.
    ''' </summary>
    Function getCenvatCreditUtilized_Ver3() As ST3V3.CREDITUTILIZED
        ' Created before the Try so the catch can still return it; after a failure, members whose
        ' builders had not yet run remain unset.
        Dim myCREDITUTILIZED As New ST3V3.CREDITUTILIZED
        Try

            With myCREDITUTILIZED

                'Payments
                .STPYMNTS = getSTaxPayments_Ver3()
                ' Each builder has its own catch and returns an array even on failure, so errors
                ' inside them do not reach this method's catch.
                .EDCESSPYMNTS = getEduCessPayments_Ver3()
                .SHECCESSPYMNTS = getSHECPayments_Ver3()
                .EXCISEPYMNTS = getExcisePayments_Ver3()

                'Available credits is utilized for

                .IPCAPITALGOODSREMCLEARANCES = getClearanceOfInputGoodsCapGoods_Ver3()
                ' Utilised credit for the inter-unit transfer uses the I3_3_6 group, separate from
                ' the credit taken for the same item in getPaymentLtuInterUnitTransfer_Ver3.
                .INTERUNITTRANSFERLTUS = getUtilizedLtuInterUnitTransfer_Ver3()

                .FIVEBPAYMENTRULESIXS = getRule6_3Payment_Ver3()
                ' This member always gets a single JulJan text row, even when the other members
                ' get three monthly rows.
                .PLEASESPECIFYS = getUtilizedSpecifys_Ver3()
                .CENVATUTILISEDOTHERS = getOtherCreditUtilized_Ver3()
                ' The total uses the T_GENERAL_DATA_FOUR type, so it comes from getTotalRows_Ver3
                ' and carries no Description flag.
                .TOTALUTCRS = getTotalCreditUtilized_Ver3()

            End With


            ' The same object is returned on success and on failure; only its filled members
            ' differ.
            Return myCREDITUTILIZED

        Catch ex As Exception
            ' Shown only for errors outside the builders, such as in the assignments themselves.
            MessageBox.Show("getCenvatCreditUtilized_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return myCREDITUTILIZED
        End Try
    End Function

    ''' <summary>
    ''' Credit utilised for service tax payment, from the I3_3_1 group.
    ''' </summary>
    Function getSTaxPayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 6
        'Service Tax

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_3_1_Second only.
                    .Value = I3_3_1_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getSTaxPayments_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Credit utilised for the education cess, from the I3_3_2 group.
    ''' </summary>
    Function getEduCessPayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 7
        'EduCess

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_3_2_Second only.
                    .Value = I3_3_2_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getEduCessPayments_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Credit utilised for the SHEC, from the I3_3_3 group.
    ''' </summary>
    Function getSHECPayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        'Col 8
        'SHEC

        Dim InputServiceList As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim myService As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With

                InputServiceList.Add(myService)

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")

                End With

                InputServiceList.Add(myService)

            Else

                myService = New ST3V3.T_GENERAL_DATA_TWO

                With myService
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly row reads I3_3_3_Second only.
                    .Value = I3_3_3_Second.ToString("F0")
                End With

                InputServiceList.Add(myService)

            End If


            Return InputServiceList.ToArray

        Catch ex As Exception

            MessageBox.Show("getSHECPayments_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return InputServiceList.ToArray

        End Try

    End Function

#End Region

    ''' <summary>
    ''' Credit utilised for payment of excise duty, from the I3_3_4 fields.
    ''' </summary>
    Function getExcisePayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' The method name is passed as caller so a failure message names this builder; the four
        ' values must stay in the order Second, Fourth, Fifth, Sixth, because all are Double and a
        ' swap would still compile while moving amounts to the wrong period.
        Return getRows_Ver3("getExcisePayments_Ver3", I3_3_4_Second, I3_3_4_Fourth, I3_3_4_Fifth, I3_3_4_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised when inputs or capital goods are removed as such, from the I3_3_5 fields.
    ''' </summary>
    Function getClearanceOfInputGoodsCapGoods_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Same helper and argument order as above, for the I3_3_5 group.
        Return getRows_Ver3("getClearanceOfInputGoodsCapGoods_Ver3", I3_3_5_Second, I3_3_5_Fourth, I3_3_5_Fifth, I3_3_5_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised for inter-unit transfer of a large taxpayer unit, from the I3_3_6 fields.
    ''' </summary>
    Function getUtilizedLtuInterUnitTransfer_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Same helper and argument order, for the I3_3_6 group.
        Return getRows_Ver3("getUtilizedLtuInterUnitTransfer_Ver3", I3_3_6_Second, I3_3_6_Fourth, I3_3_6_Fifth, I3_3_6_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised for payment under rule 6(3), from the I3_3_7 fields.
    ''' </summary>
    Function getRule6_3Payment_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Same helper and argument order, for the I3_3_7 group.
        Return getRows_Ver3("getRule6_3Payment_Ver3", I3_3_7_Second, I3_3_7_Fourth, I3_3_7_Fifth, I3_3_7_Sixth)
    End Function

    ''' <summary>
    ''' Other credit utilised, from the I3_3_8 fields.
    ''' </summary>
    Function getOtherCreditUtilized_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Same helper and argument order, for the I3_3_8 group.
        Return getRows_Ver3("getOtherCreditUtilized_Ver3", I3_3_8_Second, I3_3_8_Fourth, I3_3_8_Fifth, I3_3_8_Sixth)
    End Function

    ''' <summary>
    ''' Total credit utilised, from the I3_3_9 fields.
    ''' </summary>
    Function getTotalCreditUtilized_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Totals go through getTotalRows_Ver3 because their element type is T_GENERAL_DATA_FOUR
        ' rather than T_GENERAL_DATA_TWO.
        Return getTotalRows_Ver3("getTotalCreditUtilized_Ver3", I3_3_9_Second, I3_3_9_Fourth, I3_3_9_Fifth, I3_3_9_Sixth)
    End Function

    ''' <summary>
    ''' Closing balances, from the I3_4 fields.
    ''' </summary>
    Function getClosingBalance_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Closing balances use the same total helper, so they share its three-row or one-row
        ' layout.
        Return getTotalRows_Ver3("getClosingBalance_Ver3", I3_4_Second, I3_4_Fourth, I3_4_Fifth, I3_4_Sixth)
    End Function

    ''' <summary>
    ''' Free-text details of other credit utilised, as a single JulJan row.
    ''' </summary>
    Function getUtilizedSpecifys_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        ' The text goes through getSpecifys_Ver3, which trims it and, like getTakenSpecifys_Ver3,
        ' ignores m_ReturnUnitPeriod.
        Return getSpecifys_Ver3("getUtilizedSpecifys_Ver3", OtherCreditUtilizedDetails)
    End Function

    ''' <summary>
    ''' The Ver3 period layout of getOpeningBalance_Ver3: JulJan, AugFeb and SepMar from Fourth to
    ''' Sixth when monthly, otherwise one JulJan row from Second.
    ''' </summary>
    Private Function getRows_Ver3(ByVal caller As String, ByVal Second As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As ST3V3.T_GENERAL_DATA_TWO()
        ' The list is created outside the Try so the catch can return the rows already added.
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            ' Same rule as the long-form builders: exactly Monthly gives three rows, anything else
            ' gives one.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' For example, with Fourth = 1500.7, Fifth = 0 and Sixth = 320.2 the monthly rows
                ' hold "1501", "0" and "320" in JulJan, AugFeb, SepMar order.
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0"), .DescriptionSpecified = False})
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0"), .DescriptionSpecified = False})
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0"), .DescriptionSpecified = False})
            Else
                ' The single non-monthly row is tagged JulJan and carries Second; Fourth to Sixth
                ' are ignored.
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0"), .DescriptionSpecified = False})
            End If
            ' A successful call returns three elements for a monthly return and one otherwise.
            Return lR.ToArray
        Catch ex As Exception
            ' The caller name is prefixed so the message identifies which builder failed.
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same period layout as getRows_Ver3 for the T_GENERAL_DATA_FOUR type, which has no
    ''' Description member, so only Duration, its flag and Value are set.
    ''' </summary>
    Private Function getTotalRows_Ver3(ByVal caller As String, ByVal Second As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As ST3V3.T_GENERAL_DATA_FOUR()
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_FOUR)
        Try
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0")})
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0")})
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0")})
            Else
                ' The non-monthly total row carries Second, for example 4200.2 becomes "4200".
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0")})
            End If
            Return lR.ToArray
        Catch ex As Exception
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Wraps free text into a one-element JulJan array without reading m_ReturnUnitPeriod.
    ''' </summary>
    Private Function getSpecifys_Ver3(ByVal caller As String, ByVal Details As String) As ST3V3.T_GENERAL_DATA_SPEC()
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_SPEC)
        Try
            ' Trim throws when the details are Nothing, which leaves an empty array after the message.
            lR.Add(New ST3V3.T_GENERAL_DATA_SPEC With {.Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Details.Trim})
            ' On success the array always has exactly one element.
            Return lR.ToArray
        Catch ex As Exception
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

End Class
