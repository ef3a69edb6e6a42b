''' <summary>
''' Raised by Parts D, E and F when the total of a cash payment row changes (D1, DA1, DB1, E1, F1),
''' so the total cash payments of Part H can be found again.
''' </summary>
Public Delegate Sub CashPaymentRowChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

''' <summary>
''' Raised by Part E when the education cess paid by CENVAT credit (E2 total) changes.
''' </summary>
Public Delegate Sub EduCessCenvatCreditChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
