' Builds the clause 7 to 10 amounts (the B2_7_* through B2_10_* fields) into arrays of V5 data
' entries for XML serialization, one function per clause. Each function reads m_ReturnUnitPeriod.
' For Monthly it emits six entries tagged with two-month Duration pairs from AprOct to SepMar,
' then a Total entry; for any other value it emits AprOct, JulJan and Total. Amounts become the
' string Value through F0 formatting, and the Specified flags decide whether Duration or
' Description is written. The functions only read class fields, so they can be called in any
' order, and each reports a failure in a message box and returns the entries built before it.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports EvsaTia.V5

Partial Class clsPartB2
    Implements INotifyPropertyChanged


#Region "Clause 7"
    'B2_7_First, B2_7_Second, B2_7_Third, B2_7_Fourth, B2_7_Fifth, B2_7_Sixth, B2_7_Total

    Function V5_getAmountPayableUnderPartialRevCharge() As V5.T_GENERAL_DATA_PAYABLE()
        ' The list is declared outside Try so the Catch block can still return whatever entries
        ' were added before an exception.
        Dim oList As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try

            ' oVal is pointed at a new instance before each entry. Reusing one instance would add
            ' the same reference several times, and every entry would end up with the last
            ' Duration and Value written.
            Dim oVal As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' Only Monthly selects the seven-entry layout; every other m_ReturnUnitPeriod value
            ' falls to the three-entry Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' Under XmlSerializer, DurationSpecified True makes Duration be written and
                    ' DescriptionSpecified False leaves Description out, so a period entry carries
                    ' only its Duration and Value.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and no group separators, so a fractional
                    ' amount such as 1200.6 is sent as "1201".
                    .Value = Me.B2_7_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    ' The six Duration values step forward one month at a time from AprOct to
                    ' SepMar, and B2_7_First through B2_7_Sixth map to them in that order.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_Third.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_Fourth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_Fifth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_Sixth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    ' The Total entry reverses the flags: Duration is dropped and Description is
                    ' written as Total, which marks this as the summary row.
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_7_Total is read as stored; nothing here checks that it equals the sum of
                    ' the period amounts.
                    .Value = Me.B2_7_Total.ToString("F0")
                End With
                oList.Add(oVal)

            Else
                ' The non-monthly layout has two periods: B2_7_First goes under AprOct and
                ' B2_7_Second under JulJan, so B2_7_Third to B2_7_Sixth are not read in this
                ' branch.
                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    ' JulJan takes B2_7_Second here but B2_7_Fourth in the monthly branch, so
                    ' whatever fills these fields has to follow the layout that m_ReturnUnitPeriod
                    ' selects.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_7_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_7_Total.ToString("F0")
                End With
                oList.Add(oVal)

            End If
            ' Entries come back in Add order, and the serializer writes the array elements in that
            ' same order.
            Return oList.ToArray()

        Catch ex As Exception
            ' With a debugger attached, the dialog adds the stack trace and uses the Error icon;
            ' otherwise it shows only the function name and message with an Information icon. The
            ' clicked button is ignored in both cases.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountPayableUnderPartialRevCharge ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getAmountPayableUnderPartialRevCharge " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The array is returned instead of rethrowing. For example, if building the third
            ' monthly entry throws, the caller gets the two entries already added; a failure
            ' before the first Add gives an empty array.
            Return oList.ToArray()
        End Try
    End Function
#End Region

#Region "Clause 8"
    'B2_8_First, B2_8_Second, B2_8_Third, B2_8_Fourth, B2_8_Fifth, B2_8_Sixth, B2_8_Total

    Function V5_getGrossTaxableAmount() As V5.T_GENERAL_DATA_TWO()
        ' This follows the clause 7 layout but builds T_GENERAL_DATA_TWO, whose Duration and
        ' Description use their own enum types, so its entries cannot be mixed with
        ' T_GENERAL_DATA_PAYABLE entries.
        Dim oList As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim oVal As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly gives seven entries from B2_8_First to B2_8_Sixth plus B2_8_Total; any other
            ' period gives three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Each entry gets its own instance, because the list keeps references rather than
                ' copies of oVal.
                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    ' The Duration values come from T_GENERAL_DATA_TWODuration, not the payable
                    ' enum, even though the member names match.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_Third.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_Fourth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_Fifth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_Sixth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .DurationSpecified = False
                    ' T_GENERAL_DATA_TWODescription.Total marks the summary row for this type, and
                    ' it is written only because DescriptionSpecified is set True below.
                    .Description = V5.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    ' The total is taken from B2_8_Total as stored and is not added up from the
                    ' period fields.
                    .Value = Me.B2_8_Total.ToString("F0")
                End With
                oList.Add(oVal)

            Else
                ' In the non-monthly branch only B2_8_First and B2_8_Second are used, under AprOct
                ' and JulJan.
                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_8_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_TWO
                With oVal
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_8_Total.ToString("F0")
                End With
                oList.Add(oVal)

            End If
            ' On success the result has seven elements for Monthly and three otherwise, and it is
            ' never Nothing.
            Return oList.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getGrossTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getGrossTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an error the array may be shorter than seven or three, so callers cannot
            ' assume a fixed length.
            Return oList.ToArray()
        End Try
    End Function
#End Region

#Region "Clause 9"
    'B2_9_First, B2_9_Second, B2_9_Third, B2_9_Fourth, B2_9_Fifth, B2_9_Sixth, B2_9_Total

    Function V5_getExcemptService() As V5.T_GENERAL_DATA_PAYABLE()
        ' Clause 9 reuses T_GENERAL_DATA_PAYABLE, the same element type as clause 7, with values
        ' from the B2_9_* fields.
        Dim oList As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try
            Dim oVal As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' The period test matches the other clauses, so the arrays for clauses 7 to 10 always
            ' share one layout for a given m_ReturnUnitPeriod.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If B2_9_First is 0, Value is "0"; a period entry is always written, even
                    ' when its amount is zero.
                    .Value = Me.B2_9_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_Third.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_Fourth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_Fifth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_Sixth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .DurationSpecified = False
                    ' The Total row has no Duration, so a reader of the output tells it apart from
                    ' the period rows by Description alone.
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_9_Total.ToString("F0")
                End With
                oList.Add(oVal)

            Else
                ' B2_9_First and B2_9_Second fill the two non-monthly periods; the other period
                ' fields are ignored in this branch.
                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_9_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_9_Total.ToString("F0")
                End With
                oList.Add(oVal)

            End If
            ' Returns the entries in the order AprOct, then the remaining periods, then Total.
            Return oList.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcemptService ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcemptService " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The function name in the message identifies which clause failed, since all four
            ' functions use the same dialog title.
            Return oList.ToArray()
        End Try
    End Function
#End Region

#Region "Clause 10"
    'B2_10_First, B2_10_Second, B2_10_Third, B2_10_Fourth, B2_10_Fifth, B2_10_Sixth, B2_10_Total

    Function V5_getPureAgentAmount() As V5.T_GENERAL_DATA_PAYABLE()
        ' Clause 10 builds T_GENERAL_DATA_PAYABLE entries from the B2_10_* fields, using the same
        ' steps as clauses 7 and 9.
        Dim oList As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try

            Dim oVal As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly emits seven entries; every other period emits three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The F0 string is stored in Value, so for example 0.4 becomes "0" and 99.7
                    ' becomes "100".
                    .Value = Me.B2_10_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_Third.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_Fourth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_Fifth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_Sixth.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .DurationSpecified = False
                    ' Only the Total row has DescriptionSpecified True, so exactly one entry per
                    ' array carries a Description.
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_10_Total.ToString("F0")
                End With
                oList.Add(oVal)

            Else
                ' AprOct takes B2_10_First and JulJan takes B2_10_Second; B2_10_Third to
                ' B2_10_Sixth are not read in this branch.
                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_First.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_10_Second.ToString("F0")
                End With
                oList.Add(oVal)

                oVal = New V5.T_GENERAL_DATA_PAYABLE
                With oVal
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_10_Total is formatted as stored, with no check against the period values.
                    .Value = Me.B2_10_Total.ToString("F0")
                End With
                oList.Add(oVal)

            End If
            Return oList.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getPureAgentAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getPureAgentAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other clauses, the partial list is returned after the message, and the
            ' caller gets no sign of the error other than the shorter array.
            Return oList.ToArray()
        End Try
    End Function
#End Region


End Class
