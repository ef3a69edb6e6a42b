' Builds the arrays of period-tagged amount rows that go into the V6 and ST3V3 XML return objects,
' reading the B1_* amounts exposed on this partial class. Each row-building method chooses its row
' set from m_ReturnUnitPeriod: Monthly gives one row per listed duration plus a Total row, and any
' other value gives a shorter set. Every row carries either a Duration or a Description, and the
' paired *Specified flags tell XmlSerializer which of the two to write. get_ServiceTaxPayable_Ver3
' joins the ST3V3 builders here with further getters of the class into one SERVICETAXPAYABLE
' object. Each call builds new row objects and returns a new array.
Imports System.Windows
Imports System.Xml.Serialization

Partial Public Class clsPartB1
	Implements ComponentModel.INotifyPropertyChanged


	''' <summary>
	''' Returns the B1_27 amounts as V6 rows. Monthly gives seven rows: AprOct, MayNov, JunDec,
	''' JulJan, AugFeb, SepMar, then Total. Any other period gives three rows: AprOct, JulJan,
	''' Total. The rows appear in the array in the order they are added.
	''' </summary>
	Friend Function V6_getTotalKKCessPayables() As V6.T_GENERAL_DATA_FIVE()
		' Rows build up here one at a time, so the catch block can still return the rows that were
		' finished before a failure.
		Dim m_TotalKKCessPayables As New List(Of V6.T_GENERAL_DATA_FIVE)()
		Try
			Dim v6_T_GENERAL_DATA_FIVE As V6.T_GENERAL_DATA_FIVE = Nothing
			' Only Monthly is tested; every other enReturnUnitPeriod value, including any added
			' later, falls into the Else branch.
			If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					' DurationSpecified = True makes XmlSerializer write Duration, and
					' DescriptionSpecified = False keeps Description out, so a period row carries
					' only its duration tag.
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
					.DurationSpecified = True
					.DescriptionSpecified = False
					' "F0" writes the amount with no decimal places and rounds it, so 1234.4
					' becomes "1234", 1234.6 becomes "1235" and 0 becomes "0".
					.Value = B1_27_First.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_27_Second.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_27_Third.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					' The B1_27_Forth property feeds the fourth period row, JulJan.
					.Value = B1_27_Forth.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_27_Fifth.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_27_Sixth.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				' A new object is created for each row rather than the previous one being changed,
				' because every earlier instance is already held in the list.
				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.DurationSpecified = False
					' The total row reverses the flags: Duration is suppressed and Description =
					' Total is written, so the serialized row is told apart by its description
					' instead of by a period.
					.Description = V6.T_GENERAL_DATA_FIVEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_27_Total.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)
			Else
				' The non-monthly set reuses B1_27_First for AprOct and takes B1_27_Second, not
				' B1_27_Forth, for JulJan, so the same JulJan tag draws on a different amount
				' depending on the period.
				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_27_First.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_27_Second.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)

				v6_T_GENERAL_DATA_FIVE = New V6.T_GENERAL_DATA_FIVE()
				With v6_T_GENERAL_DATA_FIVE
					.DurationSpecified = False
					.Description = V6.T_GENERAL_DATA_FIVEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_27_Total.ToString("F0")
				End With
				m_TotalKKCessPayables.Add(v6_T_GENERAL_DATA_FIVE)
			End If
			' ToArray copies the list into a new array, so the caller gets an array this method no
			' longer touches.
			Return m_TotalKKCessPayables.ToArray
		Catch ex As Exception
			' The message box shows a detailed message with the stack trace only when a debugger
			' is attached; otherwise it shows the message alone. In both cases the button clicked
			' does not change what happens next.
			If Debugger.IsAttached Then
				MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getTotalKKCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
			Else
				MessageBox.Show("V6.V6_getTotalKKCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
			End If
			' After an error the method still returns normally. For example, if formatting the
			' third monthly value throws, the caller gets the two finished rows (AprOct and
			' MayNov) and is not told that the array is short.
			Return m_TotalKKCessPayables.ToArray
		End Try
	End Function


	''' <summary>
	''' Assembles the complete SERVICETAXPAYABLE object by calling one getter per child property, in
	''' the order written. This method has no error handler of its own, so any exception that a
	''' getter lets out reaches the caller and nothing partial is returned.
	''' </summary>
	Public Function get_ServiceTaxPayable_Ver3() As ST3V3.SERVICETAXPAYABLE
		Dim m_obSERVICETAXPAYABLE As New ST3V3.SERVICETAXPAYABLE()
		With m_obSERVICETAXPAYABLE
			' The gross-amount group gets its seven arrays from the ST3V3 row builders, five of
			' which are defined in this file, before it is attached to the parent object.
			Dim obGRAMTRECDMNY As New ST3V3.GRAMTRECDMNY()
			With obGRAMTRECDMNY
				.SRVPROVIDEDS = getServiceGrossAmount_Ver3()
				.SRVTOBEPROVIDEDS = getAmountReceivedAdvance_ver3()
				.AMTTAXPROVISORULESIXONESERVICES = getAmountRule6_1Proviso_ver3()
				.AMTTAXPROVIDEDSERVICES = getAmountTaxProvidedServices_ver3()
				.MNYEQUIVCONSRECVDOTHTHANMNYS = getMoneyEquivalentNonMoneyConsideration_ver3()
				.AMTSTPAYBLPRCS = getAmountPayableUnderPartialRevCharge_ver3()
				.GRTAXABLEVALUES = getGrossTaxableAmount_ver3()
			End With
			' The group is attached only after every child array has been filled, so the parent
			' never points to a half-built GRAMTRECDMNY.
			.GRAMTRECDMNY = obGRAMTRECDMNY

			' The deduction and exemption group is built the same way: each child property gets
			' its array from a separate getter.
			Dim m_VALSTEXEMPT As New ST3V3.VALSTEXEMPT()
			With m_VALSTEXEMPT
				.AMTRECDEXPSRVS = getExportService_ver3()
				.AMTRECDEXEMPTSRVS = getExcemptService_ver3()
				.AMTRECDPUREAGENTS = getPureAgentAmount_ver3()
				.ABTMTAMTCLAIMEDS = getAbatementAmount_Ver3()
				.SPECIFICCLAMDDETAILS = getSpecification_Ver3()
				.SPECIFICCLAMDAMOUNTS = getSpecificClaimedAmount_Ver3()
				.TOTALAMOUNTCLAMDDEDUCTNS = getTotalDeductionAmount_Ver3()
			End With
			.VALSTEXEMPT = m_VALSTEXEMPT

			' The remaining properties sit directly on SERVICETAXPAYABLE rather than inside a
			' subgroup.
			.NETTAXABLEVALUES = getNetTaxableAmount_ver3()

			.STADVLRMRATEWISEBREAKUPS = getStartwiseBreakUp_Ver3()
			.STSPECRATEWISEBREAKUPS = getSpecificBreakUp_Ver3()
			.TAXPAYABLES = getTaxPayables_Ver3()
			.LESSRDCESSPAYABLES = getRnDCessPayables_Ver3()
			.NETTAXPAYABLES = getNetSTaxPayables_Ver3()
			.EDCESSPAYABLES = getEduCessPayables_Ver3()
			.HIGHEREDCESSPAYABLES = getSHECessPayables_Ver3()
		End With
		Return m_obSERVICETAXPAYABLE
	End Function

	''' <summary>
	''' Returns the B1_1 amounts as ST3V3 rows. Monthly gives four rows: JulJan, AugFeb, SepMar and
	''' Total. Any other period gives two rows: JulJan and Total.
	''' </summary>
	Public Function getServiceGrossAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
		Dim m_ServiceGrossAmount As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
		Try
			Dim v3_T_GENERAL_DATA_PAYABLE As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
			' In the monthly set, the Fourth, Fifth and Sixth amounts map to JulJan, AugFeb and
			' SepMar; the First to Third amounts are not read here.
			If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_1_Fourth.ToString("F0")
				End With
				m_ServiceGrossAmount.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_1_Fifth.ToString("F0")
				End With
				m_ServiceGrossAmount.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_1_Sixth.ToString("F0")
				End With
				m_ServiceGrossAmount.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					' As with the V6 rows, the Total row writes only Description and suppresses
					' Duration.
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_1_Total.ToString("F0")
				End With
				m_ServiceGrossAmount.Add(v3_T_GENERAL_DATA_PAYABLE)
			Else
				' Outside Monthly, the single JulJan row takes B1_1_Second, so the same tag draws
				' on a different amount depending on the period.
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_1_Second.ToString("F0")
				End With
				m_ServiceGrossAmount.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_1_Total.ToString("F0")
				End With
				m_ServiceGrossAmount.Add(v3_T_GENERAL_DATA_PAYABLE)
			End If
			Return m_ServiceGrossAmount.ToArray
		Catch ex As Exception
			' Shows the error and then returns whatever rows were already added. The result can be
			' shorter than expected, or empty if the first value fails.
			MessageBox.Show("getServiceGrossAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Return m_ServiceGrossAmount.ToArray
		End Try
	End Function
	''' <summary>
	''' Returns the B1_2 amounts, following the same row layout and period mapping as
	''' getServiceGrossAmount_Ver3: monthly reads Fourth to Sixth plus Total, and otherwise reads
	''' Second plus Total.
	''' </summary>
	Public Function getAmountReceivedAdvance_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
		Dim m_AmountReceivedAdvance As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
		Try
			Dim v3_T_GENERAL_DATA_PAYABLE As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
			If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_2_Fourth.ToString("F0")
				End With
				m_AmountReceivedAdvance.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_2_Fifth.ToString("F0")
				End With
				m_AmountReceivedAdvance.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_2_Sixth.ToString("F0")
				End With
				m_AmountReceivedAdvance.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_2_Total.ToString("F0")
				End With
				m_AmountReceivedAdvance.Add(v3_T_GENERAL_DATA_PAYABLE)
			Else
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_2_Second.ToString("F0")
				End With
				m_AmountReceivedAdvance.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_2_Total.ToString("F0")
				End With
				m_AmountReceivedAdvance.Add(v3_T_GENERAL_DATA_PAYABLE)
			End If
			Return m_AmountReceivedAdvance.ToArray
		Catch ex As Exception
			' After a failure the partly built list is returned, the same way as in the other
			' builders.
			MessageBox.Show("getAmountReceivedAdvance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Return m_AmountReceivedAdvance.ToArray
		End Try
	End Function

	''' <summary>
	''' Returns the B1_3 amounts in the same four-row (monthly) or two-row (otherwise) layout, so
	''' the position of each array entry means the same period in every sibling array.
	''' </summary>
	Public Function getAmountRule6_1Proviso_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
		Dim m_v3_AmountRule6_1Proviso As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
		Try
			Dim v3_T_GENERAL_DATA_PAYABLE As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
			If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_3_Fourth.ToString("F0")
				End With
				m_v3_AmountRule6_1Proviso.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_3_Fifth.ToString("F0")
				End With
				m_v3_AmountRule6_1Proviso.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_3_Sixth.ToString("F0")
				End With
				m_v3_AmountRule6_1Proviso.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_3_Total.ToString("F0")
				End With
				m_v3_AmountRule6_1Proviso.Add(v3_T_GENERAL_DATA_PAYABLE)
			Else
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_3_Second.ToString("F0")
				End With
				m_v3_AmountRule6_1Proviso.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_3_Total.ToString("F0")
				End With
				m_v3_AmountRule6_1Proviso.Add(v3_T_GENERAL_DATA_PAYABLE)
			End If
			Return m_v3_AmountRule6_1Proviso.ToArray
		Catch ex As Exception
			MessageBox.Show("getAmountRule6_1Proviso_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Return m_v3_AmountRule6_1Proviso.ToArray
		End Try
	End Function

	''' <summary>
	''' Returns the B1_4 amounts using the shared layout: JulJan, AugFeb, SepMar, Total when
	''' Monthly; JulJan from the Second amount, then Total, in every other case.
	''' </summary>
	Public Function getAmountTaxProvidedServices_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
		Dim m_v3_AmountTaxProvidedServices As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
		Try
			Dim v3_T_GENERAL_DATA_PAYABLE As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
			If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_4_Fourth.ToString("F0")
				End With
				m_v3_AmountTaxProvidedServices.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_4_Fifth.ToString("F0")
				End With
				m_v3_AmountTaxProvidedServices.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_4_Sixth.ToString("F0")
				End With
				m_v3_AmountTaxProvidedServices.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_4_Total.ToString("F0")
				End With
				m_v3_AmountTaxProvidedServices.Add(v3_T_GENERAL_DATA_PAYABLE)
			Else
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_4_Second.ToString("F0")
				End With
				m_v3_AmountTaxProvidedServices.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_4_Total.ToString("F0")
				End With
				m_v3_AmountTaxProvidedServices.Add(v3_T_GENERAL_DATA_PAYABLE)
			End If
			Return m_v3_AmountTaxProvidedServices.ToArray
		Catch ex As Exception
			MessageBox.Show("getAmountTaxProvidedServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Return m_v3_AmountTaxProvidedServices.ToArray
		End Try
	End Function


	''' <summary>
	''' Returns the B1_5 amounts in the shared layout. The monthly array has four entries and the
	''' non-monthly array has two, and the Total row is always last.
	''' </summary>
	Public Function getMoneyEquivalentNonMoneyConsideration_ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
		Dim m_v3_MoneyEquivalentNonMoneyConsideration As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
		Try
			Dim v3_T_GENERAL_DATA_PAYABLE As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
			If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_5_Fourth.ToString("F0")
				End With
				m_v3_MoneyEquivalentNonMoneyConsideration.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_5_Fifth.ToString("F0")
				End With
				m_v3_MoneyEquivalentNonMoneyConsideration.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_5_Sixth.ToString("F0")
				End With
				m_v3_MoneyEquivalentNonMoneyConsideration.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_5_Total.ToString("F0")
				End With
				m_v3_MoneyEquivalentNonMoneyConsideration.Add(v3_T_GENERAL_DATA_PAYABLE)
			Else
				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
					.DurationSpecified = True
					.DescriptionSpecified = False
					.Value = B1_5_Second.ToString("F0")
				End With
				m_v3_MoneyEquivalentNonMoneyConsideration.Add(v3_T_GENERAL_DATA_PAYABLE)

				v3_T_GENERAL_DATA_PAYABLE = New ST3V3.T_GENERAL_DATA_PAYABLE()
				With v3_T_GENERAL_DATA_PAYABLE
					.DurationSpecified = False
					.Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
					.DescriptionSpecified = True
					.Value = B1_5_Total.ToString("F0")
				End With
				m_v3_MoneyEquivalentNonMoneyConsideration.Add(v3_T_GENERAL_DATA_PAYABLE)
			End If
			Return m_v3_MoneyEquivalentNonMoneyConsideration.ToArray
		Catch ex As Exception
			' The returned array holds only the rows added before the exception.
			MessageBox.Show("getMoneyEquivalentNonMoneyConsideration_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Return m_v3_MoneyEquivalentNonMoneyConsideration.ToArray
		End Try
	End Function

End Class
