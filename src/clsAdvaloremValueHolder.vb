''' <summary>
''' Holds seven groups of per-period Double values (AdvPerc, STPayble, EdCessRate, SHECRate,
''' SBCRate, KrishiKalyanRate and Amount), each with First through Sixth slots. Every setter except
''' the Amount ones sets the shared Changed flag, and only when the stored value really differs, so
''' a caller can tell whether any of those figures moved since it last cleared the flag. The
''' EduCessPayable and SHECPayable properties take a net payable figure from the caller and apply
''' the matching period rate, rounding to a whole number with banker's rounding. getHtmExplanation
''' wraps caller-supplied rows in an HTML table and appends a totals row over the periods picked by
''' its six flags. Being Serializable, a serialized copy carries the private fields, Changed
''' included.
''' </summary>
<Serializable()> _
Public Class clsAdvaloremValueHolder
    ''' <summary>
    ''' Dirty flag shared by all the rate and payable setters. Nothing in this class sets it back to
    ''' False, so the owner must clear it after saving or comparing.
    ''' </summary>
    Private _Changed As Boolean
    ''' <summary>
    ''' The setter assigns without comparing, so writing False clears the dirty state however the
    ''' values differ from any saved copy.
    ''' </summary>
    Property Changed() As Boolean
        Get
            Return _Changed
        End Get
        Set(ByVal value As Boolean)
            _Changed = value
        End Set
    End Property

    ''' <summary>
    ''' The six First to Sixth slots of each group are independent. No code here links one slot to
    ''' another, except getHtmExplanation, which sums them by flag.
    ''' </summary>
    Private m_AdvPercFirst As Double
    Property AdvPercFirst() As Double
        Get
            Return m_AdvPercFirst
        End Get
        Set(ByVal value As Double)
            ' Comparing first keeps a write of the same value from marking the holder dirty:
            ' setting 12.36 when 12.36 is stored leaves Changed as it was. The comparison is
            ' exact, so 0.1 + 0.2 stored against 0.3 still counts as a change.
            If m_AdvPercFirst <> value Then
                ' The colon joins two statements: the field is updated first, then Changed is
                ' raised through its property.
                m_AdvPercFirst = value : Changed = True
            End If
        End Set
    End Property
    Private m_AdvPercSecond As Double
    Property AdvPercSecond() As Double
        Get
            Return m_AdvPercSecond
        End Get
        Set(ByVal value As Double)
            If m_AdvPercSecond <> value Then
                m_AdvPercSecond = value : Changed = True
            End If
        End Set
    End Property
    Private m_AdvPercThird As Double
    Property AdvPercThird() As Double
        Get
            Return m_AdvPercThird
        End Get
        Set(ByVal value As Double)
            If m_AdvPercThird <> value Then
                m_AdvPercThird = value : Changed = True
            End If
        End Set
    End Property
    Private m_AdvPercFourth As Double
    Property AdvPercFourth() As Double
        Get
            Return m_AdvPercFourth
        End Get
        Set(ByVal value As Double)
            If m_AdvPercFourth <> value Then
                m_AdvPercFourth = value : Changed = True
            End If
        End Set
    End Property
    Private m_AdvPercFifth As Double
    Property AdvPercFifth() As Double
        Get
            Return m_AdvPercFifth
        End Get
        Set(ByVal value As Double)
            If m_AdvPercFifth <> value Then
                m_AdvPercFifth = value : Changed = True
            End If
        End Set
    End Property
    Private m_AdvPercSixth As Double
    Property AdvPercSixth() As Double
        Get
            Return m_AdvPercSixth
        End Get
        Set(ByVal value As Double)
            If m_AdvPercSixth <> value Then
                m_AdvPercSixth = value : Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The STPayble values are the ones summed into the first totals column of getHtmExplanation.
    ''' </summary>
    Private m_STPaybleFirst As Double
    Property STPaybleFirst() As Double
        Get
            Return m_STPaybleFirst
        End Get
        Set(ByVal value As Double)
            ' Same compare-then-flag rule as the AdvPerc setters: only a different value sets
            ' Changed.
            If m_STPaybleFirst <> value Then
                m_STPaybleFirst = value : Changed = True
            End If
        End Set
    End Property
    Private m_STPaybleSecond As Double
    Property STPaybleSecond() As Double
        Get
            Return m_STPaybleSecond
        End Get
        Set(ByVal value As Double)
            If m_STPaybleSecond <> value Then
                m_STPaybleSecond = value : Changed = True
            End If
        End Set
    End Property
    Private m_STPaybleThird As Double
    Property STPaybleThird() As Double
        Get
            Return m_STPaybleThird
        End Get
        Set(ByVal value As Double)
            If m_STPaybleThird <> value Then
                m_STPaybleThird = value : Changed = True
            End If
        End Set
    End Property
    Private m_STPaybleFourth As Double
    Property STPaybleFourth() As Double
        Get
            Return m_STPaybleFourth
        End Get
        Set(ByVal value As Double)
            If m_STPaybleFourth <> value Then
                m_STPaybleFourth = value : Changed = True
            End If
        End Set
    End Property
    Private m_STPaybleFifth As Double
    Property STPaybleFifth() As Double
        Get
            Return m_STPaybleFifth
        End Get
        Set(ByVal value As Double)
            If m_STPaybleFifth <> value Then
                m_STPaybleFifth = value : Changed = True
            End If
        End Set
    End Property
    Private m_STPaybleSixth As Double
    Property STPaybleSixth() As Double
        Get
            Return m_STPaybleSixth
        End Get
        Set(ByVal value As Double)
            If m_STPaybleSixth <> value Then
                m_STPaybleSixth = value : Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The EdCessRate values feed the EduCessPayable properties, and they are also summed as plain
    ''' rates in the second totals column of getHtmExplanation.
    ''' </summary>
    Private m_EdCessRateFirst As Double
    Property EdCessRateFirst() As Double
        Get
            Return m_EdCessRateFirst
        End Get
        Set(ByVal value As Double)
            If m_EdCessRateFirst <> value Then
                m_EdCessRateFirst = value : Changed = True
            End If
        End Set
    End Property
    Private m_EdCessRateSecond As Double
    Property EdCessRateSecond() As Double
        Get
            Return m_EdCessRateSecond
        End Get
        Set(ByVal value As Double)
            If m_EdCessRateSecond <> value Then
                m_EdCessRateSecond = value : Changed = True
            End If
        End Set
    End Property
    Private m_EdCessRateThird As Double
    Property EdCessRateThird() As Double
        Get
            Return m_EdCessRateThird
        End Get
        Set(ByVal value As Double)
            If m_EdCessRateThird <> value Then
                m_EdCessRateThird = value : Changed = True
            End If
        End Set
    End Property
    Private m_EdCessRateFourth As Double
    Property EdCessRateFourth() As Double
        Get
            Return m_EdCessRateFourth
        End Get
        Set(ByVal value As Double)
            If m_EdCessRateFourth <> value Then
                m_EdCessRateFourth = value : Changed = True
            End If
        End Set
    End Property
    Private m_EdCessRateFifth As Double
    Property EdCessRateFifth() As Double
        Get
            Return m_EdCessRateFifth
        End Get
        Set(ByVal value As Double)
            If m_EdCessRateFifth <> value Then
                m_EdCessRateFifth = value : Changed = True
            End If
        End Set
    End Property
    Private m_EdCessRateSixth As Double
    Property EdCessRateSixth() As Double
        Get
            Return m_EdCessRateSixth
        End Get
        Set(ByVal value As Double)
            If m_EdCessRateSixth <> value Then
                m_EdCessRateSixth = value : Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The SHECRate values feed the SHECPayable properties and the third totals column of
    ''' getHtmExplanation.
    ''' </summary>
    Private m_SHECRateFirst As Double
    Property SHECRateFirst() As Double
        Get
            Return m_SHECRateFirst
        End Get
        Set(ByVal value As Double)
            If m_SHECRateFirst <> value Then
                m_SHECRateFirst = value : Changed = True
            End If
        End Set
    End Property
    Private m_SHECRateSecond As Double
    Property SHECRateSecond() As Double
        Get
            Return m_SHECRateSecond
        End Get
        Set(ByVal value As Double)
            If m_SHECRateSecond <> value Then
                m_SHECRateSecond = value : Changed = True
            End If
        End Set
    End Property
    Private m_SHECRateThird As Double
    Property SHECRateThird() As Double
        Get
            Return m_SHECRateThird
        End Get
        Set(ByVal value As Double)
            If m_SHECRateThird <> value Then
                m_SHECRateThird = value : Changed = True
            End If
        End Set
    End Property
    Private m_SHECRateFourth As Double
    Property SHECRateFourth() As Double
        Get
            Return m_SHECRateFourth
        End Get
        Set(ByVal value As Double)
            If m_SHECRateFourth <> value Then
                m_SHECRateFourth = value : Changed = True
            End If
        End Set
    End Property
    Private m_SHECRateFifth As Double
    Property SHECRateFifth() As Double
        Get
            Return m_SHECRateFifth
        End Get
        Set(ByVal value As Double)
            If m_SHECRateFifth <> value Then
                m_SHECRateFifth = value : Changed = True
            End If
        End Set
    End Property
    Private m_SHECRateSixth As Double
    Property SHECRateSixth() As Double
        Get
            Return m_SHECRateSixth
        End Get
        Set(ByVal value As Double)
            If m_SHECRateSixth <> value Then
                m_SHECRateSixth = value : Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The SBCRate values are stored and set Changed, but no calculation in this class reads them.
    ''' </summary>
    Private m_SBCRateFirst As Double
    Property SBCRateFirst() As Double
        Get
            Return m_SBCRateFirst
        End Get
        Set(ByVal value As Double)
            If m_SBCRateFirst <> value Then
                m_SBCRateFirst = value : Changed = True
            End If
        End Set
    End Property
    Private m_SBCRateSecond As Double
    Property SBCRateSecond() As Double
        Get
            Return m_SBCRateSecond
        End Get
        Set(ByVal value As Double)
            If m_SBCRateSecond <> value Then
                m_SBCRateSecond = value : Changed = True
            End If
        End Set
    End Property
    Private m_SBCRateThird As Double
    Property SBCRateThird() As Double
        Get
            Return m_SBCRateThird
        End Get
        Set(ByVal value As Double)
            If m_SBCRateThird <> value Then
                m_SBCRateThird = value : Changed = True
            End If
        End Set
    End Property
    Private m_SBCRateFourth As Double
    Property SBCRateFourth() As Double
        Get
            Return m_SBCRateFourth
        End Get
        Set(ByVal value As Double)
            If m_SBCRateFourth <> value Then
                m_SBCRateFourth = value : Changed = True
            End If
        End Set
    End Property
    Private m_SBCRateFifth As Double
    Property SBCRateFifth() As Double
        Get
            Return m_SBCRateFifth
        End Get
        Set(ByVal value As Double)
            If m_SBCRateFifth <> value Then
                m_SBCRateFifth = value : Changed = True
            End If
        End Set
    End Property
    Private m_SBCRateSixth As Double
    Property SBCRateSixth() As Double
        Get
            Return m_SBCRateSixth
        End Get
        Set(ByVal value As Double)
            If m_SBCRateSixth <> value Then
                m_SBCRateSixth = value : Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The KrishiKalyanRate values behave like the SBCRate ones: they raise Changed on a real
    ''' change, and no member here reads them.
    ''' </summary>
    Private m_KrishiKalyanRateFirst As Double
    Property KrishiKalyanRateFirst() As Double
        Get
            Return m_KrishiKalyanRateFirst
        End Get
        Set(ByVal value As Double)
            If m_KrishiKalyanRateFirst <> value Then
                m_KrishiKalyanRateFirst = value : Changed = True
            End If
        End Set
    End Property
    Private m_KrishiKalyanRateSecond As Double
    Property KrishiKalyanRateSecond() As Double
        Get
            Return m_KrishiKalyanRateSecond
        End Get
        Set(ByVal value As Double)
            If m_KrishiKalyanRateSecond <> value Then
                m_KrishiKalyanRateSecond = value : Changed = True
            End If
        End Set
    End Property
    Private m_KrishiKalyanRateThird As Double
    Property KrishiKalyanRateThird() As Double
        Get
            Return m_KrishiKalyanRateThird
        End Get
        Set(ByVal value As Double)
            If m_KrishiKalyanRateThird <> value Then
                m_KrishiKalyanRateThird = value : Changed = True
            End If
        End Set
    End Property
    Private m_KrishiKalyanRateFourth As Double
    Property KrishiKalyanRateFourth() As Double
        Get
            Return m_KrishiKalyanRateFourth
        End Get
        Set(ByVal value As Double)
            If m_KrishiKalyanRateFourth <> value Then
                m_KrishiKalyanRateFourth = value : Changed = True
            End If
        End Set
    End Property
    Private m_KrishiKalyanRateFifth As Double
    Property KrishiKalyanRateFifth() As Double
        Get
            Return m_KrishiKalyanRateFifth
        End Get
        Set(ByVal value As Double)
            If m_KrishiKalyanRateFifth <> value Then
                m_KrishiKalyanRateFifth = value : Changed = True
            End If
        End Set
    End Property
    Private m_KrishiKalyanRateSixth As Double
    Property KrishiKalyanRateSixth() As Double
        Get
            Return m_KrishiKalyanRateSixth
        End Get
        Set(ByVal value As Double)
            If m_KrishiKalyanRateSixth <> value Then
                m_KrishiKalyanRateSixth = value : Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Amount group differs from the others: its setters never touch Changed, so editing an
    ''' amount does not mark the holder dirty.
    ''' </summary>
    Private m_AmountFirst As Double
    Property AmountFirst() As Double
        Get
            Return m_AmountFirst
        End Get
        Set(ByVal value As Double)
            ' This branch only stores the value. Unlike the rate setters, Changed stays as it was.
            If m_AmountFirst <> value Then
                m_AmountFirst = value
            End If
        End Set
    End Property
    Private m_AmountSecond As Double
    Property AmountSecond() As Double
        Get
            Return m_AmountSecond
        End Get
        Set(ByVal value As Double)
            If m_AmountSecond <> value Then
                m_AmountSecond = value
            End If
        End Set
    End Property
    Private m_AmountThird As Double
    Property AmountThird() As Double
        Get
            Return m_AmountThird
        End Get
        Set(ByVal value As Double)
            If m_AmountThird <> value Then
                m_AmountThird = value
            End If
        End Set
    End Property
    Private m_AmountFourth As Double
    Property AmountFourth() As Double
        Get
            Return m_AmountFourth
        End Get
        Set(ByVal value As Double)
            If m_AmountFourth <> value Then
                m_AmountFourth = value
            End If
        End Set
    End Property
    Private m_AmountFifth As Double
    Property AmountFifth() As Double
        Get
            Return m_AmountFifth
        End Get
        Set(ByVal value As Double)
            If m_AmountFifth <> value Then
                m_AmountFifth = value
            End If
        End Set
    End Property
    Private m_AmountSixth As Double
    Property AmountSixth() As Double
        Get
            Return m_AmountSixth
        End Get
        Set(ByVal value As Double)
            If m_AmountSixth <> value Then
                m_AmountSixth = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' As the Default parameterized property, holder(x) resolves here. It returns rate × payable /
    ''' 100, rounded to a whole number with midpoint-to-even. With a rate of 2, a payable of 1025
    ''' gives 20.5, which becomes 20, and a payable of 1075 gives 21.5, which becomes 22. The rate
    ''' is read at each call, so nothing is cached.
    ''' </summary>
    Default ReadOnly Property EduCessPayableFirst(ByVal vNetServiceTaxPayableFirst As Double) As Double
        Get
            Return Math.Round((EdCessRateFirst * vNetServiceTaxPayableFirst) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ''' <summary>
    ''' Same formula for the second period. It is not the default property, so it must be called by
    ''' name.
    ''' </summary>
    ReadOnly Property EduCessPayableSecond(ByVal vNetServiceTaxPayableSecond As Double) As Double
        Get
            Return Math.Round((EdCessRateSecond * vNetServiceTaxPayableSecond) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ''' <summary>
    ''' Same rate × payable / 100 with midpoint-to-even, using the third period's rate.
    ''' </summary>
    ReadOnly Property EduCessPayableThird(ByVal vNetServiceTaxPayableThird As Double) As Double
        Get
            Return Math.Round((EdCessRateThird * vNetServiceTaxPayableThird) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ReadOnly Property EduCessPayableFourth(ByVal vNetServiceTaxPayableFourth As Double) As Double
        Get
            Return Math.Round((EdCessRateFourth * vNetServiceTaxPayableFourth) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ReadOnly Property EduCessPayableFifth(ByVal vNetServiceTaxPayableFifth As Double) As Double
        Get
            Return Math.Round((EdCessRateFifth * vNetServiceTaxPayableFifth) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ''' <summary>
    ''' Sixth-period version. A rate of 0 or a payable of 0 gives 0, and a negative payable gives a
    ''' negative cess.
    ''' </summary>
    ReadOnly Property EduCessPayableSixth(ByVal vNetServiceTaxPayableSixth As Double) As Double
        Get
            Return Math.Round((EdCessRateSixth * vNetServiceTaxPayableSixth) / 100, MidpointRounding.ToEven)
        End Get
    End Property

    ''' <summary>
    ''' Uses the SHEC rate with the same rounding. With a rate of 1, a payable of 250 gives 2.5,
    ''' which becomes 2, and a payable of 350 gives 3.5, which becomes 4.
    ''' </summary>
    ReadOnly Property SHECPayableFirst(ByVal vNetServiceTaxPayableFirst As Double) As Double
        Get
            Return Math.Round((SHECRateFirst * vNetServiceTaxPayableFirst) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ReadOnly Property SHECPayableSecond(ByVal vNetServiceTaxPayableSecond As Double) As Double
        Get
            Return Math.Round((SHECRateSecond * vNetServiceTaxPayableSecond) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ReadOnly Property SHECPayableThird(ByVal vNetServiceTaxPayableThird As Double) As Double
        Get
            Return Math.Round((SHECRateThird * vNetServiceTaxPayableThird) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ReadOnly Property SHECPayableFourth(ByVal vNetServiceTaxPayableFourth As Double) As Double
        Get
            Return Math.Round((SHECRateFourth * vNetServiceTaxPayableFourth) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ReadOnly Property SHECPayableFifth(ByVal vNetServiceTaxPayableFifth As Double) As Double
        Get
            Return Math.Round((SHECRateFifth * vNetServiceTaxPayableFifth) / 100, MidpointRounding.ToEven)
        End Get
    End Property
    ''' <summary>
    ''' Sixth-period SHEC amount. The caller supplies the net payable, since this class holds no
    ''' payable base of its own for the cess.
    ''' </summary>
    ReadOnly Property SHECPayableSixth(ByVal vNetServiceTaxPayableSixth As Double) As Double
        Get
            Return Math.Round((SHECRateSixth * vNetServiceTaxPayableSixth) / 100, MidpointRounding.ToEven)
        End Get
    End Property

    ''' <summary>
    ''' Builds a four-column HTML table. The caller's ChildRows are appended verbatim with no
    ''' encoding, so each must be complete &lt;tr&gt; markup with four cells. C_1 to C_6 all default
    ''' to True, so leaving them out includes all six periods in the totals row.
    ''' </summary>
    Friend Function getHtmExplanation(ByVal ChildRows As List(Of String), Optional ByVal C_1 As Boolean = True, Optional ByVal C_2 As Boolean = True, Optional ByVal C_3 As Boolean = True, Optional ByVal C_4 As Boolean = True, Optional ByVal C_5 As Boolean = True, Optional ByVal C_6 As Boolean = True) As String
        ' The builder sits outside the Try, so whatever was appended before an exception is still
        ' returned.
        Dim sb As New System.Text.StringBuilder()

        Try
            ' Starts the fragment with a line break so it can follow earlier HTML text.
            sb.AppendLine()
            ' The header defines four columns. The placeholder row, the child rows and the totals
            ' row all have to match that count.
            sb.AppendLine("<h3>Advalorem Rate.</h3><table style='border: thin #800000 solid;width: 100%;'><tr><th>Period</th><th>Tax Payable<br />Value&times;Rate%</th><th>Edu Cess<br />TP&times;Edu %</th><th>SHE Cess<br />TP&times;SHEC %</th></tr>")
            ' A null or empty list gets one placeholder row spanning all four columns, so the
            ' table never has a body-less layout.
            If ChildRows Is Nothing OrElse ChildRows.Count = 0 Then
                sb.Append("<tr><td colspan='4'>No Specific Rows</td></tr>")
            Else
                ' Rows are written in list order, ahead of the totals row.
                For Each s As String In ChildRows
                    sb.Append(s)
                Next
            End If
            ' The first total adds the STPayble values of the periods whose flag is True, and the
            ' other two add the stored Ed cess and SHEC rate fields of those periods. N4 uses the
            ' current culture with four decimals, so 1234.5 shows as 1,234.5000 under an en-US
            ' culture.
            sb.AppendFormat("<tr><td><b>Advalorem</b></td><td><b><div><span class='sum'>{0}</span></div></b></td><td><b><div><span class='sum'>{1}</span></div></b></td><td><b><div><span class='sum'>{2}</span></div></b></td></tr></table>",
                             ((If(C_1, Me.STPaybleFirst, 0.0) + If(C_2, Me.STPaybleSecond, 0.0) + If(C_3, Me.STPaybleThird, 0.0) + If(C_4, Me.STPaybleFourth, 0.0) + If(C_5, Me.STPaybleFifth, 0.0) + If(C_6, Me.STPaybleSixth, 0.0)).ToString("N4")),
                             ((If(C_1, Me.EdCessRateFirst, 0.0) + If(C_2, Me.EdCessRateSecond, 0.0) + If(C_3, Me.EdCessRateThird, 0.0) + If(C_4, Me.EdCessRateFourth, 0.0) + If(C_5, Me.EdCessRateFifth, 0.0) + If(C_6, Me.EdCessRateSixth, 0.0)).ToString("N4")),
                              ((If(C_1, Me.SHECRateFirst, 0.0) + If(C_2, Me.SHECRateSecond, 0.0) + If(C_3, Me.SHECRateThird, 0.0) + If(C_4, Me.SHECRateFourth, 0.0) + If(C_5, Me.SHECRateFifth, 0.0) + If(C_6, Me.SHECRateSixth, 0.0)).ToString("N4")))
        Catch ex As Exception
            ' Errors are swallowed. A message box appears only under a debugger; otherwise the
            ' caller gets partial markup, possibly without the closing table tag, and no sign of
            ' failure.
            If Debugger.IsAttached Then
                MessageBox.Show("Src: getHtmExplanation" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Returns the built HTML, or whatever part of it was built before an exception.
        Return sb.ToString
    End Function
End Class
