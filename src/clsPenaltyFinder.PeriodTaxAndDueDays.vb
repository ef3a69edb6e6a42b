Partial Public Class clsPenaltyFinder

#Region "Tax payable and default due days per period"
    ' Each <Period>TaxPayable reads and writes the tax of that period's row; a period without a
    ' row (a month in a quarterly layout, or the other way round) reads 0 and ignores a write.
    ' Each Defualt<Period>DueDay is the due date a reset gives that period's row; FinancialYear
    ' and PaymentMode work them out again.
    Public Property AprilTaxPayable As Double
        Get
            ' Looks up the first row whose PeriodName is "April". An added row with an existing
            ' name replaces the older row, so the list holds at most one row per name and the
            ' first match is the only one.
            Return GetTaxPayable("April")
        End Get
        Set(ByVal value As Double)
            ' Only stores the amount on the row. The row's penalty and PenaltyGrandTotal stay as
            ' they were until CalculateAllRowTotal runs again.
            SetTaxPayable("April", value)
        End Set
    End Property
    ''' <summary>
    ''' Month rows exist only when ReturnUnitPeriod is Monthly. With the starting value Select the
    ''' rows are quarters, so this reads 0 until the unit is set to Monthly.
    ''' </summary>
    Public Property MayTaxPayable As Double
        Get
            Return GetTaxPayable("May")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("May", value)
        End Set
    End Property
    Public Property JuneTaxPayable As Double
        Get
            Return GetTaxPayable("June")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("June", value)
        End Set
    End Property
    Public Property JulyTaxPayable As Double
        Get
            Return GetTaxPayable("July")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("July", value)
        End Set
    End Property
    Public Property AugustTaxPayable As Double
        Get
            Return GetTaxPayable("August")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("August", value)
        End Set
    End Property
    Public Property SeptemberTaxPayable As Double
        Get
            Return GetTaxPayable("September")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("September", value)
        End Set
    End Property
    Public Property OctoberTaxPayable As Double
        Get
            Return GetTaxPayable("October")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("October", value)
        End Set
    End Property
    Public Property NovemberTaxPayable As Double
        Get
            Return GetTaxPayable("November")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("November", value)
        End Set
    End Property
    ''' <summary>
    ''' December has month index 8, which lies outside the first six, so this amount's penalty
    ''' counts in PenaltyGrandTotal only when Return_Period is October_March.
    ''' </summary>
    Public Property DecemberTaxPayable As Double
        Get
            Return GetTaxPayable("December")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("December", value)
        End Set
    End Property
    Public Property JanuaryTaxPayable As Double
        Get
            Return GetTaxPayable("January")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("January", value)
        End Set
    End Property
    Public Property FebruaryTaxPayable As Double
        Get
            Return GetTaxPayable("February")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("February", value)
        End Set
    End Property
    Public Property MarchTaxPayable As Double
        Get
            Return GetTaxPayable("March")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("March", value)
        End Set
    End Property
    ''' <summary>
    ''' Quarter rows are built for every unit other than Monthly. Switching the unit replaces all
    ''' rows with new ones, so amounts set here are not carried over.
    ''' </summary>
    Public Property AprJunTaxPayable As Double
        Get
            Return GetTaxPayable("Apr-Jun")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("Apr-Jun", value)
        End Set
    End Property
    Public Property JulSepTaxPayable As Double
        Get
            Return GetTaxPayable("Jul-Sep")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("Jul-Sep", value)
        End Set
    End Property
    Public Property OctDecTaxPayable As Double
        Get
            Return GetTaxPayable("Oct-Dec")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("Oct-Dec", value)
        End Set
    End Property
    Public Property JanMarTaxPayable As Double
        Get
            Return GetTaxPayable("Jan-Mar")
        End Get
        Set(ByVal value As Double)
            SetTaxPayable("Jan-Mar", value)
        End Set
    End Property
    ''' <summary>
    ''' New calls SetDefaultDueDays before anything else, which gives the dictionary an entry for
    ''' every month and quarter name, so this lookup does not miss. For financial year 2012 paid by
    ''' ePayment it holds 6 May 2012 23:59:59.
    ''' </summary>
    Public Property DefualtAprilDueDay As Date
        Get
            Return m_DefaultDueDays("April")
        End Get
        Set(ByVal value As Date)
            ' Writing here changes only the dictionary. Existing rows keep their DueDate, and the
            ' new date reaches rows only when BuildRows next makes them, on a ReturnUnitPeriod
            ' change or ResetToDefaults. A later change of FinancialYear or PaymentMode overwrites
            ' it.
            m_DefaultDueDays("April") = value
        End Set
    End Property
    Public Property DefualtMayDueDay As Date
        Get
            Return m_DefaultDueDays("May")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("May") = value
        End Set
    End Property
    Public Property DefualtJuneDueDay As Date
        Get
            Return m_DefaultDueDays("June")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("June") = value
        End Set
    End Property
    Public Property DefualtJulyDueDay As Date
        Get
            Return m_DefaultDueDays("July")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("July") = value
        End Set
    End Property
    Public Property DefualtAugustDueDay As Date
        Get
            Return m_DefaultDueDays("August")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("August") = value
        End Set
    End Property
    Public Property DefualtSeptemberDueDay As Date
        Get
            Return m_DefaultDueDays("September")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("September") = value
        End Set
    End Property
    Public Property DefualtOctoberDueDay As Date
        Get
            Return m_DefaultDueDays("October")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("October") = value
        End Set
    End Property
    Public Property DefualtNovemberDueDay As Date
        Get
            Return m_DefaultDueDays("November")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("November") = value
        End Set
    End Property
    ''' <summary>
    ''' December falls due in January of the next calendar year. Index 8 plus one month, added to 1
    ''' April 2012, gives 1 January 2013, so the default is 6 January 2013, or 5 January for other
    ''' payment modes.
    ''' </summary>
    Public Property DefualtDecemberDueDay As Date
        Get
            Return m_DefaultDueDays("December")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("December") = value
        End Set
    End Property
    Public Property DefualtJanuaryDueDay As Date
        Get
            Return m_DefaultDueDays("January")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("January") = value
        End Set
    End Property
    Public Property DefualtFebruaryDueDay As Date
        Get
            Return m_DefaultDueDays("February")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("February") = value
        End Set
    End Property
    ''' <summary>
    ''' March is the one month not due in the following month. Its default is 31 March of
    ''' FinancialYear + 1 at 23:59:59, whatever the payment mode.
    ''' </summary>
    Public Property DefualtMarchDueDay As Date
        Get
            Return m_DefaultDueDays("March")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("March") = value
        End Set
    End Property
    ''' <summary>
    ''' A quarter is due after its last month. Apr-Jun has index 0, so its last month index is 0*3+2
    ''' = 2 (June), giving 6 July of FinancialYear for ePayment.
    ''' </summary>
    Public Property DefualtAprJunDueDay As Date
        Get
            Return m_DefaultDueDays("Apr-Jun")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("Apr-Jun") = value
        End Set
    End Property
    Public Property DefualtJulSepDueDay As Date
        Get
            Return m_DefaultDueDays("Jul-Sep")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("Jul-Sep") = value
        End Set
    End Property
    Public Property DefualtOctDecDueDay As Date
        Get
            Return m_DefaultDueDays("Oct-Dec")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("Oct-Dec") = value
        End Set
    End Property
    ''' <summary>
    ''' Jan-Mar maps to month index 3*3+2 = 11, so like March it defaults to 31 March of
    ''' FinancialYear + 1.
    ''' </summary>
    Public Property DefualtJanMarDueDay As Date
        Get
            Return m_DefaultDueDays("Jan-Mar")
        End Get
        Set(ByVal value As Date)
            m_DefaultDueDays("Jan-Mar") = value
        End Set
    End Property
#End Region
End Class
