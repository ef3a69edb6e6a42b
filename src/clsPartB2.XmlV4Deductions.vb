Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Builds the pure agent amount line from the B2_10 fields. Monthly filers get six period
    ''' entries and a total, and others get two period entries and a total. Entries keep the order
    ''' they are added in, with the periods first and the total last.
    ''' </summary>
    Public Function V4_getPureAgentAmount() As V4.T_GENERAL_DATA_PAYABLE()
        ' The list is created before the Try so that the Catch block can still return whatever
        ' entries were added before a failure.
        Dim _SetOfData As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            ' One variable is reused for every entry, but each entry gets its own New before its
            ' fields are set. Without that New, every Add would store the same object, and the
            ' list would end up holding several references to the last values written.
            Dim t As V4.T_GENERAL_DATA_PAYABLE = Nothing

            ' Both branches build the same kind of entry. Only the number of periods and the
            ' Duration each field is tied to differ.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' In the monthly layout the six period entries go in this order: AprOct, MayNov,
                ' JunDec, JulJan, AugFeb, SepMar. They take the First to Sixth fields in the same
                ' order, so a caller can rely on index 0 to 5 for the periods.
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' The Specified flags follow the XmlSerializer pattern, where a false flag
                    ' leaves that member out of the output. Each period entry turns on Duration
                    ' and turns off Description, so exactly one of the two identifies the entry.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes a whole number with no group separators. For example, 1234.4 is
                    ' written as "1234" and 125000 as "125000".
                    .Value = B2_10_First.ToString("F0")
                End With
                ' Add stores a reference to this object. The New on the next entry is what keeps
                ' this entry from being overwritten.
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Second.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Third.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Fourth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Fifth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Sixth.ToString("F0")
                End With
                _SetOfData.Add(t)

                ' The total is added seventh, so a successful monthly call returns seven entries
                ' with the total at index 6.
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    ' The total entry is the reverse of the period entries, with no Duration and
                    ' with Description set to Total.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is read from its own field rather than added up from the six
                    ' values above. Changing a period field therefore does not change this entry.
                    .Value = B2_10_Total.ToString("F0")
                End With
                _SetOfData.Add(t)


            Else

                ' This path is taken for every m_ReturnUnitPeriod value other than Monthly, not
                ' only for one named alternative. It produces three entries: AprOct from First,
                ' JulJan from Second, and the total.
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    ' In the two-period layout the second field is filed under JulJan, not MayNov
                    ' as in the monthly layout. Every builder in this class repeats the same
                    ' mapping, so a change here must be made in all five.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Second.ToString("F0")
                End With
                _SetOfData.Add(t)


                ' In this layout the total is the third entry, at index 2. The Third to Sixth
                ' fields are not read at all, so any values they hold are left out of the output.
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_10_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            End If

            ' ToArray puts the list into a new array. A full result has seven entries for monthly
            ' filers and three for others, so any other length means the Catch path ran.
            Return _SetOfData.ToArray

        Catch ex As Exception
            ' On any exception the user sees a message box, and the caller receives only the
            ' entries added before the failure, possibly none. Nothing is rethrown, so a short
            ' array is the only sign the caller gets.
            MessageBox.Show("getPureAgentAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _SetOfData.ToArray
        End Try


    End Function

    ''' <summary>
    ''' Builds the abatement line with the same layout, from the B2_11 fields.
    ''' </summary>
    Public Function V4_getAbatementAmount() As V4.T_GENERAL_DATA_PAYABLE()
        ' Same structure as the pure agent builder: seven entries for monthly filers, three
        ' otherwise, each value formatted with F0 and the total taken from its own field.
        Dim _SetOfData As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim t As V4.T_GENERAL_DATA_PAYABLE = Nothing

            ' The period check is read on every call. A caller that changes m_ReturnUnitPeriod
            ' between calls will get arrays of different lengths from the same builder.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, B2_11_First = 2500.75 is written as "2501". F0 rounds rather
                    ' than cutting off the fraction, and a negative value such as -40.2 is written
                    ' as "-40".
                    .Value = B2_11_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Second.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Third.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Fourth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Fifth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Sixth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' Because each value is rounded on its own, the written periods may not add up
                    ' to the written total. For example, two periods of 100.4 and a total of 200.8
                    ' give "100", "100" and "201".
                    .Value = B2_11_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            Else

                ' The two-period path reads only B2_11_First, B2_11_Second and B2_11_Total. It
                ' returns AprOct, JulJan and then the total.
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Second.ToString("F0")
                End With
                _SetOfData.Add(t)


                t = New V4.T_GENERAL_DATA_PAYABLE
                With t

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_11_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            End If

            Return _SetOfData.ToArray

        Catch ex As Exception
            ' The message text starts with the builder's name, so a user who sees it can tell
            ' which line failed. The method then returns the partial array instead of stopping the
            ' caller.
            MessageBox.Show("getAbatementAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _SetOfData.ToArray
        End Try


    End Function


    ''' <summary>
    ''' Builds the specific claims line with the same layout, from the B2_12 fields.
    ''' </summary>
    Public Function V4_getSpecificClaimedAmount() As V4.T_GENERAL_DATA_PAYABLE()
        ' Third builder with the same seven-or-three layout, reading the B2_12 fields and writing
        ' PAYABLE entries.
        Dim _SetOfData As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim t As V4.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly filers get entries for all six B2_12 period fields. Every other return
            ' period uses only the first two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    ' This monthly entry is the one place where the B2_12_Second value is filed
                    ' under MayNov. In the other layout the same field is filed under JulJan.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Second.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Third.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Fourth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Fifth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Sixth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' As in the other builders, the total comes only from B2_12_Total. If the six
                    ' period values change and this field is not updated, the output shows the old
                    ' total.
                    .Value = B2_12_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            Else

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_PAYABLE
                With t
                    ' Together with the AprOct entry before it, this makes the two-period output
                    ' AprOct, JulJan, Total. That is three entries in all.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Second.ToString("F0")
                End With
                _SetOfData.Add(t)


                t = New V4.T_GENERAL_DATA_PAYABLE
                With t

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_12_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            End If

            Return _SetOfData.ToArray

        Catch ex As Exception
            ' MessageBox.Show waits until the user closes the box, so the build does not go on
            ' while the message is open.
            MessageBox.Show("getSpecificClaimedAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _SetOfData.ToArray
        End Try


    End Function

    ''' <summary>
    ''' Returns a single entry holding the trimmed free text. The entry is always filed under AprOct
    ''' and never has a total, whatever the return period.
    ''' </summary>
    Public Function V4_getSpecification() As V4.T_GENERAL_DATA_SPEC()
        ' This list holds at most one entry: one after success, none if reading the text fails.
        Dim _SetOfData As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try



            Dim t As V4.T_GENERAL_DATA_SPEC = Nothing

            t = Nothing

            ' Unlike the amount builders, this one does not check m_ReturnUnitPeriod. Monthly and
            ' other filers get the same single entry.
            t = New V4.T_GENERAL_DATA_SPEC
            With t
                ' The entry is identified only by Duration. No Description is written and no Total
                ' entry is added.
                .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' If B12_Specification is Nothing, Trim throws and the handler below returns an
                ' empty array. Text made only of spaces becomes an empty value.
                .Value = B12_Specification.Trim
            End With
            ' The Add comes after the Trim, so a failure in Trim leaves the list empty rather than
            ' holding an entry with no value set.
            _SetOfData.Add(t)



            ' A successful call returns an array of length one, whose Value is the text with
            ' leading and trailing white space removed. For example, "  claim details  " becomes
            ' "claim details".
            Return _SetOfData.ToArray

        Catch ex As Exception
            ' The only possible results are an array of one entry or an empty array, so a caller
            ' can treat length zero as the failure signal.
            MessageBox.Show("getSpecification " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _SetOfData.ToArray
        End Try


    End Function


    ''' <summary>
    ''' Builds the total deductions line with the same layout, from the B2_13 fields, using
    ''' T_GENERAL_DATA_TWO. That type's Duration and Description enums are separate types, so values
    ''' from the PAYABLE enums cannot be used here.
    ''' </summary>
    Public Function V4_getTotalDeductionAmount() As V4.T_GENERAL_DATA_TWO()
        ' The same layout again, building T_GENERAL_DATA_TWO entries from the B2_13 fields.
        ' Changing the types or enums in one builder does not affect the others.
        Dim _SetOfData As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim t As V4.T_GENERAL_DATA_TWO = Nothing

            ' Monthly filers get the six B2_13 period values plus the total, seven entries in all.
            ' Other filers get First, Second and the total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_TWO
                With t
                    ' Each Duration here comes from T_GENERAL_DATA_TWODuration, and its members
                    ' match the PAYABLE names one for one: AprOct, MayNov, JunDec, JulJan, AugFeb,
                    ' SepMar.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Second.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Third.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Fourth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Fifth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Sixth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .DurationSpecified = False
                    ' The total uses T_GENERAL_DATA_TWODescription.Total, the Description member
                    ' of this type's own enum.
                    .Description = V4.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_13_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            Else

                ' The two-period layout for B2_13 follows the other builders: AprOct from First,
                ' JulJan from Second, and then the total.
                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_TWO
                With t
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Second.ToString("F0")
                End With
                _SetOfData.Add(t)


                ' The total entry sets no Duration value and relies on DurationSpecified = False
                ' to keep Duration out of the output.
                t = New V4.T_GENERAL_DATA_TWO
                With t

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_13_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            End If

            Return _SetOfData.ToArray

        Catch ex As Exception
            ' On failure the caller gets an array of TWO entries that is shorter than expected. It
            ' may be empty if the first value could not be read.
            MessageBox.Show("getTotalDeductionAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _SetOfData.ToArray
        End Try


    End Function


    ''' <summary>
    ''' Builds the net taxable value line with the same layout, from the B2_14 fields. It uses
    ''' T_GENERAL_DATA_FIVE with its own Duration and Description enums.
    ''' </summary>
    Public Function V4_getNetTaxableAmount() As V4.T_GENERAL_DATA_FIVE()
        ' The last amount builder, writing B2_14 values into T_GENERAL_DATA_FIVE entries with that
        ' type's own Duration and Description enums.
        Dim _SetOfData As New List(Of V4.T_GENERAL_DATA_FIVE)
        Try
            Dim t As V4.T_GENERAL_DATA_FIVE = Nothing

            ' With a monthly return, seven entries are produced: AprOct to SepMar, and then the
            ' total. Any other period value produces three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, B2_14_First = 98765.5 is written as "98766". The value contains
                    ' no separators whatever the current culture, because F0 adds no group
                    ' separators or decimal part.
                    .Value = B2_14_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Second.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Third.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Fourth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Fifth.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Sixth.ToString("F0")
                End With
                _SetOfData.Add(t)

                ' The total is the seventh entry, read from B2_14_Total. It is not checked against
                ' the six values before it.
                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_14_Total.ToString("F0")
                End With
                _SetOfData.Add(t)


            Else

                ' The two-period branch reads only B2_14_First and B2_14_Second, filed under
                ' AprOct and JulJan.
                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_First.ToString("F0")
                End With
                _SetOfData.Add(t)

                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Second.ToString("F0")
                End With
                _SetOfData.Add(t)


                ' The three-entry result ends with this total. If the return period changes after
                ' the B2_14 fields were filled in, the Third to Sixth values are still held but
                ' are not written.
                t = New V4.T_GENERAL_DATA_FIVE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_14_Total.ToString("F0")
                End With
                _SetOfData.Add(t)

            End If

            Return _SetOfData.ToArray

        Catch ex As Exception
            ' As in the other builders, the error is shown and not rethrown. The returned FIVE
            ' array holds only the entries built before the failure.
            MessageBox.Show("getNetTaxableAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _SetOfData.ToArray
        End Try


    End Function


End Class
