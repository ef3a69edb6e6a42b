' Turns the class's B2_17, B2_18, B2_19 and B2_20 amount members into arrays of V5 records for the
' V5 XML output, with one function per member group. All four functions follow the same pattern:
' m_ReturnUnitPeriod decides whether six period rows (Monthly) or two period rows are built, and a
' Total row is always appended last. Every amount is rendered with the "F0" format, so each
' serialized value is a whole-number string. None of the functions assigns a class field, and each
' call creates new records. When an exception occurs, a message box is shown and the rows built so
' far are returned, so callers always get an array, never Nothing.
Imports System.Xml.Serialization
Imports System.IO
Imports System.ComponentModel
Imports EvsaTia.V5

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region "V5"
    ''' <summary>
    ''' Builds the tax payable rows from the B2_17 members as T_GENERAL_DATA_THREE records. A
    ''' Monthly return gives seven entries: AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar,
    ''' filled from B2_17_First through B2_17_Sixth, and then a Total row from B2_17_Total. Any
    ''' other period gives three entries: AprOct from First, JulJan from Second, then Total.
    ''' </summary>
    Public Function V5_getTaxPayables() As V5.T_GENERAL_DATA_THREE()
        ' Declared outside the Try so the Catch block can still return whatever rows were added
        ' before a failure.
        Dim lstTaxPayables As New List(Of V5.T_GENERAL_DATA_THREE)
        Try
            ' One variable is reused, but each block assigns a New instance before filling it, so
            ' every list entry is a separate object.
            Dim tdrTaxP As V5.T_GENERAL_DATA_THREE = Nothing

            ' Only the exact Monthly value selects the six-period layout. Every other value of
            ' m_ReturnUnitPeriod falls through to the two-period Else branch.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.AprOct
                    ' Under XmlSerializer, DurationSpecified = True makes Duration get written,
                    ' and DescriptionSpecified = False leaves the unset Description out, so each
                    ' period row carries only its Duration.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 means fixed-point with no decimals. A fractional amount such as 1234.56
                    ' is written as "1235", and a whole amount such as 1500 stays "1500".
                    .Value = B2_17_First.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Third.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fourth.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fifth.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Sixth.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    ' The Total row reverses the flags: Duration is left unset and omitted, and
                    ' Description = Total identifies the row instead.
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_17_Total.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)
            Else
                ' Non-monthly layout: only two period rows come before the Total.
                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_First.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    ' In this branch B2_17_Second is paired with JulJan, not MayNov, so the period
                    ' that the Second member reports depends on m_ReturnUnitPeriod.
                    .Duration = T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)

                tdrTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrTaxP
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_17_Total.ToString("F0")
                End With
                lstTaxPayables.Add(tdrTaxP)
            End If
            ' Normal exit. Rows keep their insertion order, with Total last in both layouts.
            Return lstTaxPayables.ToArray
        Catch ex As Exception
            ' With a debugger attached, the box shows the method label, the exception message and
            ' the stack trace. The OK/Cancel result is not read, so either button only closes the
            ' box.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the label, {2} the message and
                ' {3} the stack trace, giving lines such as "V5.getTaxPayables : ", "Err: ..." and
                ' "Stack: ...".
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTaxPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and the exception message are shown, with an
                ' Information icon.
                MessageBox.Show("V5.getTaxPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list instead of rethrowing, so the exception stops here. For
            ' example, if the third monthly block throws, the caller receives a two-element array.
            Return lstTaxPayables.ToArray
        End Try

    End Function
    ''' <summary>
    ''' Same layout as V5_getTaxPayables, but it reads the B2_18 members and builds
    ''' T_GENERAL_DATA_FIVE records with that type's own Duration and Description enums. A Monthly
    ''' return gives seven entries; otherwise there are three.
    ''' </summary>
    Public Function V5_getRnDCessPayables() As V5.T_GENERAL_DATA_FIVE()
        ' Declared before the Try so the Catch block can return the rows already added.
        Dim lstRND As New List(Of V5.T_GENERAL_DATA_FIVE)
        Try
            Dim tdr As V5.T_GENERAL_DATA_FIVE = Nothing

            ' Same Monthly test as the other builders, so all four arrays share one layout for a
            ' given m_ReturnUnitPeriod.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.AprOct
                    ' Set DurationSpecified to True on each period row, or the serializer drops
                    ' the period and the row cannot be told apart.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_First.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Third.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fourth.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fifth.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Sixth.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    ' For the Total row, DurationSpecified is False and DescriptionSpecified is
                    ' True, the reverse of the period rows.
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_18_Total.ToString("F0")
                End With
                lstRND.Add(tdr)
            Else
                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .Duration = T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_First.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    ' Non-monthly: B2_18_Second goes to the JulJan slot, matching the mapping used
                    ' for B2_17_Second.
                    .Duration = T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                lstRND.Add(tdr)

                tdr = New V5.T_GENERAL_DATA_FIVE
                With tdr
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_18_Total.ToString("F0")
                End With
                lstRND.Add(tdr)
            End If
            ' Total is last; the array has seven or three elements depending on the branch taken.
            Return lstRND.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getRnDCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getRnDCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial-return path: rows built before the exception are returned after the message
            ' box is dismissed.
            Return lstRND.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the net tax payable rows from the B2_19 members, using T_GENERAL_DATA_THREE like
    ''' V5_getTaxPayables, so the two arrays have the same record type and the same period order.
    ''' </summary>
    Public Function V5_getNetSTaxPayables() As V5.T_GENERAL_DATA_THREE()
        ' Kept outside the Try so the Catch block can return it.
        Dim lstNetTaxPayables As New List(Of V5.T_GENERAL_DATA_THREE)
        Try
            Dim tdrNetTaxP As V5.T_GENERAL_DATA_THREE = Nothing

            ' Monthly gives six B2_19 period rows plus Total. Any other value gives AprOct, JulJan
            ' and Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If B2_19_First holds a fractional amount, F0 rounds it to a whole number in
                    ' the output, e.g. 99.7 becomes "100".
                    .Value = B2_19_First.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Third.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fourth.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fifth.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Sixth.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    ' The Total row omits Duration and sets Description to Total, with the value
                    ' taken from B2_19_Total.
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_19_Total.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)
            Else
                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .Duration = T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_First.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    ' B2_19_Second is emitted under JulJan in this branch, as in the other
                    ' non-monthly layouts.
                    .Duration = T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)

                tdrNetTaxP = New V5.T_GENERAL_DATA_THREE
                With tdrNetTaxP
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_19_Total.ToString("F0")
                End With
                lstNetTaxPayables.Add(tdrNetTaxP)
            End If
            ' Rows keep insertion order, with the Total row last.
            Return lstNetTaxPayables.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getNetSTaxPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getNetSTaxPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Same recovery as the other builders: show the message, then return the rows built so
            ' far.
            Return lstNetTaxPayables.ToArray
        End Try

    End Function


    ''' <summary>
    ''' Builds the education cess payable rows from the B2_20 members as T_GENERAL_DATA_FIVE
    ''' records, with the same seven-row Monthly and three-row non-monthly layouts as
    ''' V5_getRnDCessPayables.
    ''' </summary>
    Public Function V5_getEduCessPayables() As V5.T_GENERAL_DATA_FIVE()
        ' Declared before the Try so a partial result can be returned from the Catch block.
        Dim lstEduCessPayables As New List(Of V5.T_GENERAL_DATA_FIVE)
        Try
            Dim tdrEduCessP As V5.T_GENERAL_DATA_FIVE = Nothing

            ' Only Monthly selects six period rows; any other period selects the two-row layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 makes a whole-number string, so any fraction in B2_20_First is rounded
                    ' away.
                    .Value = B2_20_First.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Third.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fourth.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fifth.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Sixth.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    ' The Total row is marked by Description rather than Duration, so only one of
                    ' the two is serialized.
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_20_Total.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)
            Else
                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .Duration = T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_First.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    ' The second non-monthly row pairs B2_20_Second with JulJan.
                    .Duration = T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)

                tdrEduCessP = New V5.T_GENERAL_DATA_FIVE
                With tdrEduCessP
                    .DurationSpecified = False
                    .Description = T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_20_Total.ToString("F0")
                End With
                lstEduCessPayables.Add(tdrEduCessP)
            End If
            ' Returns seven or three records, with Total last.
            Return lstEduCessPayables.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built before the exception; the exception itself does not reach the
            ' caller.
            Return lstEduCessPayables.ToArray
        End Try

    End Function
#End Region
End Class
