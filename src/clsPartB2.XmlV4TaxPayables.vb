' Converts the period-wise return amounts held in the class's B2_18 to B2_21 fields into arrays of
' V4 schema rows, and assembles a nested V6 recipient structure from the class's other V6 getters.
' Each V4 method reads the shared m_ReturnUnitPeriod flag to pick a layout. For Monthly it emits
' six period rows and a total. Otherwise it emits two period rows and a total, and in both layouts
' the total comes last. Values are written as whole-number strings with the "F0" format. The V4
' methods catch any exception, show it in a message box and return the rows built so far, while
' the V6 method lets exceptions from its getters reach the caller.
Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Builds the R&amp;D cess rows from the B2_18 fields. The array has 7 entries for Monthly
    ''' returns and 3 otherwise, unless an exception cuts it short.
    ''' </summary>
    Public Function V4_getRnDCessPayables() As V4.T_GENERAL_DATA_FIVE()
        ' The list is created outside the Try so that the Catch can still return the rows added
        ' before a failure.
        Dim lst As New List(Of V4.T_GENERAL_DATA_FIVE)
        ' One variable is reused for every row. Each New allocates a fresh instance before it is
        ' added, so the list never holds the same object twice.
        Dim obj As V4.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' Any other m_ReturnUnitPeriod value falls through to the two-row layout in the Else
            ' branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    ' Period rows set Duration and clear DescriptionSpecified. Under the
                    ' XmlSerializer convention for Specified properties, only the Duration element
                    ' is then written for this row.
                    .DescriptionSpecified = False
                    ' "F0" rounds away the fraction and adds no group separators, so 1234.56 is
                    ' written as "1235" and 1234567 as "1234567".
                    .Value = B2_18_First.ToString("F0")
                End With
                ' Rows are appended in period order, and that order is kept in the returned array.
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' The total row mirrors a period row: Duration is left unspecified and Description
                ' carries the Total marker. It is added after all six periods.
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is read from B2_18_Total as stored, not summed from the six period
                    ' values. The output therefore shows whatever that field holds, even if the
                    ' rows do not add up to it.
                    .Value = B2_18_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else
                ' Non-monthly layout, which emits only two period rows before the total.
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    ' B2_18_Second is labelled JulJan here but MayNov in the Monthly branch, so
                    ' the same field maps to a different period depending on m_ReturnUnitPeriod.
                    ' For a non-monthly return the rows are AprOct from First, JulJan from Second,
                    ' then Total.
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_18_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If


            ' ToArray copies the list, so the caller gets a fixed-length array that does not
            ' depend on lst.
            Return lst.ToArray
        Catch ex As Exception
            ' The exception is shown rather than rethrown, so a caller cannot tell a failure from
            ' a short array. If reading B2_18_Third threw in the Monthly branch, the returned
            ' array would hold only the AprOct and MayNov rows.
            MessageBox.Show("getRnDCessPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout as the R&amp;D cess method, but it builds T_GENERAL_DATA_THREE rows from the
    ''' B2_19 fields, using that type's own Duration and Description enums.
    ''' </summary>
    Public Function V4_getNetSTaxPayables() As V4.T_GENERAL_DATA_THREE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_THREE)
        Dim obj As V4.T_GENERAL_DATA_THREE = Nothing

        Try

            ' As in the other V4 methods, this check decides between 7 and 3 rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' The total row comes from B2_19_Total as stored and is added after the six
                ' periods.
                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_19_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else
                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    ' In the two-row layout the second value again lands under JulJan rather than
                    ' MayNov.
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_19_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If


            Return lst.ToArray
        Catch ex As Exception
            ' The method name in the message identifies which builder failed, since all four V4
            ' methods use the same "eMsg" caption.
            MessageBox.Show("getNetSTaxPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Education cess rows from the B2_20 fields, built the same way as the R&amp;D cess rows and
    ''' returned in the same T_GENERAL_DATA_FIVE type.
    ''' </summary>
    Public Function V4_getEduCessPayables() As V4.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_FIVE)
        Dim obj As V4.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' m_ReturnUnitPeriod is read once per call, so it must be set before this runs.
            ' Changing it later does not alter an array already returned.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' Total row from B2_20_Total, placed last with Description in place of Duration.
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_20_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else
                ' Two-row layout: AprOct from B2_20_First, JulJan from B2_20_Second, then the
                ' total.
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_20_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If


            Return lst.ToArray
        Catch ex As Exception
            ' Returns the partial list after showing the error, as the other V4 methods do.
            MessageBox.Show("getEduCessPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Secondary and higher education cess rows from the B2_21 fields, with the same shape and
    ''' order as the education cess rows. The four V4 methods repeat one layout, so a change to the
    ''' period set has to be made in each of them to keep them consistent.
    ''' </summary>
    Public Function V4_getSHECessPayables() As V4.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_FIVE)
        Dim obj As V4.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' In the Monthly case six period rows are built, from AprOct through SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' The total is added after the six period rows, so it is always the final element.
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_21_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else
                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    ' For non-monthly returns B2_21_Second goes under JulJan.
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_21_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If


            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getSHECessPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Assembles the V6 service-tax recipient object in three parts: gross amounts received, exempt
    ''' and deducted values, then the net taxable value with the tax and cess payables. Every value
    ''' comes from another V6 getter of this class, each called once in the order written. There is
    ''' no Try block, so an exception from any getter propagates and no partial object is returned.
    ''' </summary>
    Friend Function V6_get_ServiceTaxReceivable() As V6.SERVICETAXPAYABLERECEPIENT
        Dim objReceivable As New V6.SERVICETAXPAYABLERECEPIENT
        Dim objGross As V6.GRAMTRECDMNYRECEPIENT
        Dim objExempt As V6.VALSTEXEMPTRECEPIENT

        ' Inside nested With blocks the leading dot refers to the innermost object. The inner
        ' block therefore sets members of objGross, and the assignment after its End With sets a
        ' member of objReceivable again.
        With objReceivable
            objGross = New V6.GRAMTRECDMNYRECEPIENT
            With objGross
                .SRVPROVIDEDS = V6_getServiceGrossAmount()
                .SRVTOBEPROVIDEDS = V6_getAmountPaidAdvance()
                .AMTTAXPROVISORULESIXONESERVICES = V6_getAmountRule6_1Proviso()
                .MNYEQUIVCONSRECVDOTHTHANMNYS = V6_getMoneyEquivalentNonMoneyConsideration()
                .AMTCHRDRECVDNONTAXTERITRYS = V6_getNonTaxableTerritoryAmounts()
                .AMTCHRDRECVDNONTAXOTHRTERITRYS = V6_getOtherThanImportNonTaxable()
                .AMTSTPAYBLPRCS = V6_getAmountPayableUnderPartialRevCharge()
                .GRTAXABLEVALUES = V6_getGrossTaxableAmount()
            End With
            ' The child is linked to the parent only after all eight of its gross fields have been
            ' filled.
            .GRAMTRECDMNYRECEPIENT = objGross

            ' The exempt block follows the same pattern: create the child, fill its six fields,
            ' then attach it.
            objExempt = New V6.VALSTEXEMPTRECEPIENT
            With objExempt
                .AMTRECDEXPSRVS = V6_getExcemptService()
                .AMTPAIDPUREAGENTS = V6_getPureAgentAmount()
                .ABTMTAMTCLAIMEDS = V6_getAbatementAmount()
                .SPECIFICCLAMDDETAILS = V6_getSpecification()
                .SPECIFICCLAMDAMOUNTS = V6_getSpecificClaimedAmount()
                .TOTALAMOUNTCLAMDDEDUCTNS = V6_getTotalDeductionAmount()
            End With
            .VALSTEXEMPTRECEPIENT = objExempt

            ' The remaining members sit directly on objReceivable rather than in a child object.
            .NETTAXABLEVALUES = V6_getNetTaxableAmount()
            .STADVLRMRATEWISEBREAKUPS = V6_getStartwiseBreakUp()
            .STSPECRATEWISEBREAKUPS = V6_getSpecificBreakUp()
            .TAXPAYABLES = V6_getTaxPayables()
            .LESSRDCESSPAYABLES = V6_getRnDCessPayables()
            .NETTAXPAYABLES = V6_getNetSTaxPayables()
            .EDCESSPAYABLES = V6_getEduCessPayables()
            .HIGHEREDCESSPAYABLES = V6_getSHECessPayables()
            .SBCSERCESSPAYABLES = V6_getServiceSBCessPayables()
            .SBCSPECCESSPAYABLES = V6_getSpcSBCessPayables()
            .SBCTOTLCESSPAYABLES = V6_getTotalSBCessPayables()
            .KKSERCESSPAYABLES = V6_getServiceKKCessPayables()
            .KKSPECCESSPAYABLES = V6_getSpcKKCessPayables()
            .KKTOTLCESSPAYABLES = V6_getTotalKKCessPayables()
        End With

        ' A populated object is returned only when every getter above has completed without
        ' throwing.
        Return objReceivable
    End Function

End Class
