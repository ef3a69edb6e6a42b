' Turns the period-wise numeric fields of this partial class into arrays of XML row objects for
' the V4 schema. The fields used are B1_18_*, B1_19_*, B1_20_* and B1_21_*, and a V6 builder
' assembles a complete SERVICETAXPAYABLE object. Each v4_ method walks the same path: it checks
' m_ReturnUnitPeriod, creates one new row per period, and adds a closing Total row. Monthly gives
' six period rows and any other value gives two, always followed by the total. Every amount is
' written as a string with no decimal places. The four v4_ methods share no state except the
' fields they read, so they can be called in any order.
Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

#Region "Properties"


#End Region

    ''' <summary>
    ''' Builds the rows from the B1_18_* fields: seven rows (six periods plus Total) when the unit
    ''' period is Monthly, otherwise three (two periods plus Total). The result is returned in the
    ''' order the rows are added, so the Total row is always last.
    ''' </summary>
    Public Function v4_getRnDCessPayables() As V4.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_FIVE)
        ' A single variable is reused, but each block assigns a New instance before filling it.
        ' That keeps every list entry a distinct object; without the New, every entry would point
        ' at the same row holding the last values written.
        Dim tmp As V4.T_GENERAL_DATA_FIVE = Nothing

        Try
            ' Only the Monthly value selects the six-period layout; every other member of
            ' enReturnUnitPeriod falls through to the two-period branch below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    ' Each period row sets Duration together with DurationSpecified = True and
                    ' DescriptionSpecified = False. Under the XmlSerializer "Specified"
                    ' convention, this writes the row with a Duration and no Description. The
                    ' Total rows do the reverse.
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The F0 format string writes the value with zero decimal places, so a
                    ' fractional amount such as 1234.4 is emitted as 1234. The same format is used
                    ' for every row, including the total.
                    .Value = B1_18_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    ' The six monthly periods map in fixed order to First through Sixth: AprOct,
                    ' MayNov, JunDec, JulJan, AugFeb, SepMar. Reordering these blocks changes the
                    ' order of the rows in the output array.
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Sixth.ToString("F0")
                End With
                lst.Add(tmp)


                ' The Total row leaves Duration unspecified and is tagged only by Description =
                ' Total. Its value is read from B1_18_Total rather than summed from the six rows
                ' above. It therefore matches them only if whatever sets B1_18_Total keeps it
                ' consistent.
                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_18_Total.ToString("F0")
                End With
                lst.Add(tmp)
            Else
                ' The non-monthly layout uses only B1_18_First (AprOct) and B1_18_Second (JulJan).
                ' B1_18_Third to B1_18_Sixth are not read on this path, whatever they hold.
                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Second.ToString("F0")
                End With
                lst.Add(tmp)


                ' Same Total row as the monthly branch. With two periods the array has three
                ' entries, for example First = 100, Second = 250, Total = 350 gives the strings
                ' "100", "250", "350".
                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_18_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If


        Catch ex As Exception
            ' Any exception while building rows is shown in a message box and not rethrown. The
            ' list keeps the rows added before the failure, so the caller can receive a shorter
            ' array, for example only the AprOct row if reading B1_18_Second throws.
            MessageBox.Show("getRnDCessPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        ' ToArray always returns an array, possibly empty after an early exception, never Nothing.
        Return lst.ToArray()
    End Function


    ''' <summary>
    ''' Same layout as v4_getRnDCessPayables but reads the B1_19_* fields and produces
    ''' T_GENERAL_DATA_THREE rows. Because that is a separate generated type, the Duration and
    ''' Description values come from its own T_GENERAL_DATA_THREEDuration and
    ''' T_GENERAL_DATA_THREEDescription enums.
    ''' </summary>
    Public Function v4_getNetSTaxPayables() As V4.T_GENERAL_DATA_THREE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_THREE)
        Dim tmp As V4.T_GENERAL_DATA_THREE = Nothing

        Try
            ' Monthly again yields seven rows and any other period yields three. Both branches end
            ' with a Total row taken from B1_19_Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Sixth.ToString("F0")
                End With
                lst.Add(tmp)


                ' The Total row carries DescriptionSpecified = True and DurationSpecified = False,
                ' so only the Description member is written for it.
                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_19_Total.ToString("F0")
                End With
                lst.Add(tmp)
            Else
                ' Non-monthly rows read B1_19_First for AprOct and B1_19_Second for JulJan. The
                ' remaining B1_19_* period fields are ignored here.
                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Second.ToString("F0")
                End With
                lst.Add(tmp)


                tmp = New V4.T_GENERAL_DATA_THREE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_19_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If


        Catch ex As Exception
            ' As in the other v4_ methods, the error is reported through a message box and
            ' swallowed. Execution continues to the Return with whatever rows were collected.
            MessageBox.Show("getNetSTaxPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return lst.ToArray()
    End Function


    ''' <summary>
    ''' Same seven-row or three-row pattern as v4_getRnDCessPayables, built from the B1_20_* fields
    ''' with T_GENERAL_DATA_FIVE rows.
    ''' </summary>
    Public Function v4_getEduCessPayables() As V4.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_FIVE)
        Dim tmp As V4.T_GENERAL_DATA_FIVE = Nothing

        Try
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each period value is formatted independently, so rounding can make the
                    ' emitted rows differ in sum from the emitted Total. For example, 10.4 and
                    ' 10.4 print as 10 and 10, while a total of 20.8 prints as 21.
                    .Value = B1_20_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Sixth.ToString("F0")
                End With
                lst.Add(tmp)


                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_20_Total.ToString("F0")
                End With
                lst.Add(tmp)
            Else
                ' Non-monthly layout: B1_20_First as AprOct, B1_20_Second as JulJan, then the
                ' Total row.
                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Second.ToString("F0")
                End With
                lst.Add(tmp)


                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_20_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If


        Catch ex As Exception
            ' Errors are shown to the user and not propagated, and the partially built list is
            ' still returned.
            MessageBox.Show("getEduCessPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return lst.ToArray()
    End Function

    ''' <summary>
    ''' Same pattern again for the B1_21_* fields with T_GENERAL_DATA_FIVE rows. Monthly gives six
    ''' period rows plus Total, and any other unit period gives AprOct, JulJan and Total.
    ''' </summary>
    Public Function v4_getSHECessPayables() As V4.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_FIVE)
        Dim tmp As V4.T_GENERAL_DATA_FIVE = Nothing

        Try
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Sixth.ToString("F0")
                End With
                lst.Add(tmp)


                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_21_Total.ToString("F0")
                End With
                lst.Add(tmp)
            Else
                ' Only B1_21_First and B1_21_Second are read for the two non-monthly periods.
                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Second.ToString("F0")
                End With
                lst.Add(tmp)


                tmp = New V4.T_GENERAL_DATA_FIVE
                With tmp
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_21_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If


        Catch ex As Exception
            ' The message text names the method so the user can tell which of the four builders
            ' failed. The function still returns the rows gathered so far.
            MessageBox.Show("getSHECessPayables " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return lst.ToArray()
    End Function


    ''' <summary>
    ''' Assembles a V6.SERVICETAXPAYABLE by filling each member from a V6_ helper, calling the
    ''' helpers in the order written. Unlike the v4_ methods there is no Try block here, so an
    ''' exception from any helper propagates to the caller and no partial object is returned.
    ''' </summary>
    Friend Function V6_get_ServiceTaxPayable() As V6.SERVICETAXPAYABLE
        Dim servicetaxpayable As New V6.SERVICETAXPAYABLE
        With servicetaxpayable
            ' The nested GRAMTRECDMNY object is created before the inner With block. Setting its
            ' members through a With on a Nothing reference would raise a NullReferenceException.
            .GRAMTRECDMNY = New V6.GRAMTRECDMNY
            With .GRAMTRECDMNY
                ' Each member of the nested object receives whatever its helper returns, with no
                ' checks or conversion at this level.
                .SRVPROVIDEDS = V6_getServiceGrossAmount()
                .SRVTOBEPROVIDEDS = V6_getAmountReceivedAdvance()
                .AMTTAXPROVISORULESIXONESERVICES = V6_getAmountRule6_1Proviso()
                .AMTTAXPROVIDEDSERVICES = V6_getAmountTaxProvidedServices()
                .MNYEQUIVCONSRECVDOTHTHANMNYS = V6_getMoneyEquivalentNonMoneyConsideration()
                .AMTSTPAYBLPRCS = V6_getAmountPayableUnderPartialRevCharge()
                .GRTAXABLEVALUES = V6_getGrossTaxableAmount()
            End With
            ' VALSTEXEMPT is created the same way before its members are filled, for the same
            ' reason.
            .VALSTEXEMPT = New V6.VALSTEXEMPT
            With .VALSTEXEMPT
                .AMTRECDEXPSRVS = V6_getExportService()
                .AMTRECDEXEMPTSRVS = V6_getExcemptService()
                .AMTRECDPUREAGENTS = V6_getPureAgentAmount()
                .ABTMTAMTCLAIMEDS = V6_getAbatementAmount()
                .SPECIFICCLAMDDETAILS = V6_getSpecification()
                .SPECIFICCLAMDAMOUNTS = V6_getSpecificClaimedAmount()
                .TOTALAMOUNTCLAMDDEDUCTNS = V6_getTotalDeductionAmount()
            End With
            ' The remaining members belong directly to the outer object and are assigned one
            ' helper result each.
            .NETTAXABLEVALUES = V6_getNetTaxableAmount()
            .STADVLRMRATEWISEBREAKUPS = V6_getStartwiseBreakUp()
            .STSPECRATEWISEBREAKUPS = V6_getSpecificBreakUp()
            ' The V6 payable members are filled by V6_ helpers, not by the v4_ methods above, so
            ' changes to the v4_ row layout do not affect this object.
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
        ' The returned object is newly created on each call, so callers can modify it without
        ' affecting later calls.
        Return servicetaxpayable
    End Function

End Class
