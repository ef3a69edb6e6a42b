' Converts the Part B1 amounts held on clsPartB1 into arrays of ST3V3 records for the version 3
' return XML. Each public function reads one row of B1 fields (B1_6 through B1_12) and builds its
' own list. The entries emitted depend on the shared m_ReturnUnitPeriod field. Monthly returns get
' three period entries plus a Total, and other periods get one period entry plus a Total. The
' paired Specified flags follow the XmlSerializer convention: an element is written only when its
' matching Specified property is True. Each function therefore marks either Duration or
' Description on an entry, never both.
Imports System.Data.SqlServerCe
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports EvsaTia.ST3V3

Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "Service Tax payable under Partial Reverse Charge Rule"
    ''' <summary>
    ''' Builds the partial reverse charge payable entries from the B1_6 fields. Monthly returns read
    ''' B1_6_Fourth, B1_6_Fifth and B1_6_Sixth into JulJan, AugFeb and SepMar, then B1_6_Total. Any
    ''' other period reads only B1_6_Second into JulJan, then B1_6_Total. The array order matches
    ''' the order of the Add calls, so the Total entry is always last.
    ''' </summary>
    Public Function getAmountPayableUnderPartialRevCharge_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        ' Declared outside the Try so the Catch block can still return whatever was added before
        ' an exception.
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try

            ' One variable is reused for every entry, but each entry gets its own New instance
            ' before it is filled.
            Dim ost As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            ' The period test happens once per call, so m_ReturnUnitPeriod must already be set
            ' before this runs. For example, Monthly gives a four-entry array, and any other value
            ' gives a two-entry array.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A fresh object is needed here because the list stores references. If the next
                ' With block reused the object already added, it would overwrite that entry, and
                ' the array would repeat the same values.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    ' Setting DurationSpecified to True makes the serializer write Duration.
                    ' Setting DescriptionSpecified to False keeps the Description element out of
                    ' this period entry.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places, so the value is rounded to a whole
                    ' number. For example, 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = B1_6_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    ' The Total entry reverses the flags: Duration is left unset and suppressed,
                    ' and only Description is written, carrying the Total marker.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_6_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' Non-monthly returns still label their single period entry with the JulJan
                ' duration. The value comes from the Second field, and the Fourth, Fifth and Sixth
                ' fields are not read on this path.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_6_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            ' The list is converted to an array because the ST3V3 types expose these values as
            ' arrays.
            Return lstPayable.ToArray
        Catch ex As Exception
            ' Any exception is reported to the user in an information box instead of being
            ' rethrown. The caller then receives only the entries completed before the failure, so
            ' the array may be shorter than four or two, or empty.
            MessageBox.Show("getAmountPayableUnderPartialRevCharge_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try
    End Function

#End Region

#Region "Gross Taxable Amount"
    ''' <summary>
    ''' Builds the gross taxable amount entries from the B1_7 fields using the same monthly and
    ''' non-monthly layout. This method uses T_GENERAL_DATA_TWO, which has its own Duration and
    ''' Description enums. Values from the T_GENERAL_DATA_PAYABLE enums cannot be used here.
    ''' </summary>
    Public Function getGrossTaxableAmount_ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try


            Dim ost As ST3V3.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns take B1_7_Fourth, B1_7_Fifth and B1_7_Sixth, in that order, for the
            ' three durations.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ost = New ST3V3.T_GENERAL_DATA_TWO
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_TWO
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_TWO
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ' The Total entry again writes only Description, with DurationSpecified set to
                ' False.
                ost = New ST3V3.T_GENERAL_DATA_TWO
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_7_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' The single-period path reads B1_7_Second and labels it JulJan.
                ost = New ST3V3.T_GENERAL_DATA_TWO
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_TWO
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_7_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            Return lstPayable.ToArray
        Catch ex As Exception
            ' On error, a partially filled or empty T_GENERAL_DATA_TWO array is returned after the
            ' message is shown.
            MessageBox.Show("getGrossTaxableAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try
    End Function
#End Region

#Region "Export of Service"
    ''' <summary>
    ''' Builds the export of service entries from the B1_8 fields. The layout and the flag handling
    ''' are the same as in getAmountPayableUnderPartialRevCharge_ver3.
    ''' </summary>
    Public Function getExportService_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try


            Dim ost As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly gives JulJan, AugFeb and SepMar from B1_8_Fourth, B1_8_Fifth and B1_8_Sixth,
            ' followed by the Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_8_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' Non-monthly uses B1_8_Second for JulJan, followed by B1_8_Total.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_8_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            Return lstPayable.ToArray
        Catch ex As Exception
            ' The exception text is prefixed with the method name so the source of the failure
            ' shows in the message box.
            MessageBox.Show("getExportService_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try
    End Function
#End Region

#Region "Exempted Service"
    ''' <summary>
    ''' Builds the exempted service entries from the B1_9 fields into T_GENERAL_DATA_PAYABLE
    ''' records, with four entries for monthly returns and two otherwise.
    ''' </summary>
    Public Function getExcemptService_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try


            Dim ost As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The first monthly entry takes B1_9_Fourth, so the Fourth, Fifth and Sixth
                    ' fields map to JulJan, AugFeb and SepMar.
                    .Value = B1_9_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_9_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' Only B1_9_Second and B1_9_Total are read when the return is not monthly.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_9_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            Return lstPayable.ToArray
        Catch ex As Exception
            ' On error, the entries built so far are returned after the message is shown.
            MessageBox.Show("getExcemptService_ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try

    End Function
#End Region

#Region "Pure Agent"
    ''' <summary>
    ''' Builds the pure agent entries from the B1_10 fields. The period selection and the Specified
    ''' flags match the other B1 rows.
    ''' </summary>
    Public Function getPureAgentAmount_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try


            Dim ost As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly returns produce four entries in the order JulJan, AugFeb, SepMar, Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_10_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' The non-monthly path writes B1_10_Second as the JulJan entry.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_10_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            Return lstPayable.ToArray
        Catch ex As Exception
            ' After the message, the caller gets the entries completed so far, so it must tolerate
            ' a short or empty array.
            MessageBox.Show("getPureAgentAmount " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try
    End Function
#End Region

#Region "Abatement"
    ''' <summary>
    ''' Builds the abatement entries from the B1_11 fields, with the same period mapping and Total
    ''' entry as the other B1 row builders.
    ''' </summary>
    Public Function getAbatementAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try


            Dim ost As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' In monthly mode, B1_11_Fourth becomes the JulJan entry, and the next two blocks
                ' cover AugFeb and SepMar.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_11_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_11_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_11_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_11_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' Non-monthly returns emit B1_11_Second under JulJan and then B1_11_Total.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_11_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_11_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            Return lstPayable.ToArray
        Catch ex As Exception
            ' Errors are shown to the user, and the entries gathered before the failure are
            ' returned.
            MessageBox.Show("getAbatementAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try
    End Function
#End Region

#Region "Cenvat credit of specific amount claimed"
    ''' <summary>
    ''' Builds the entries for the specific amount of Cenvat credit claimed from the B1_12 fields.
    ''' It produces four entries for monthly returns and two for any other period.
    ''' </summary>
    Public Function getSpecificClaimedAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lstPayable As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try


            Dim ost As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' The monthly entries read B1_12_Fourth, B1_12_Fifth and B1_12_Sixth in order, and
                ' each is rounded by F0.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_12_Fourth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_12_Fifth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_12_Sixth.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_12_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            Else
                ' The single-period path reads B1_12_Second, and the last entry holds B1_12_Total.
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_12_Second.ToString("F0")
                End With
                lstPayable.Add(ost)
                ost = New ST3V3.T_GENERAL_DATA_PAYABLE
                With ost
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_12_Total.ToString("F0")
                End With
                lstPayable.Add(ost)
            End If

            Return lstPayable.ToArray
        Catch ex As Exception
            ' Errors are reported in a message box, and the partial array is returned instead of
            ' the exception being rethrown.
            MessageBox.Show("getSpecificClaimedAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstPayable.ToArray
        End Try
    End Function
#End Region

End Class
