''' <summary>
''' Shows a license agreement as formatted RTF in a window that fills the screen's working area,
''' with focus placed on the decline button each time the window is activated. Accepting sets the
''' private flag, returns DialogResult.Yes and hides the window, so the caller can still read
''' LicenseAccepted afterwards. Declining clears the flag, sets DialogResult.No and ends the current
''' thread's message loop through Application.ExitThread. The flag is written only by the two button
''' handlers and is exposed read-only.
''' </summary>
Public Class frmLicense
    ''' <summary>
    ''' Starts False, so a window closed without pressing either button reports the license as not
    ''' accepted.
    ''' </summary>
    Private _LicenseAccepted As Boolean = False
    Public ReadOnly Property LicenseAccepted() As Boolean
        Get
            Return _LicenseAccepted
        End Get
    End Property


    ''' <summary>
    ''' Runs on every activation, not just the first, so focus goes back to declining whenever the
    ''' window regains focus.
    ''' </summary>
    Private Sub frmLicense_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        btnDecline.Focus()
    End Sub
    Private Sub frmLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text is loaded before the window is resized, because the RTF does not depend on the
        ' window's size.
        SetLiceseText()
        With Me
            ' The working area leaves out the taskbar, so the window covers the usable part of the
            ' primary screen.
            .Location = My.Computer.Screen.WorkingArea.Location
            .Size = My.Computer.Screen.WorkingArea.Size
        End With
    End Sub
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        _LicenseAccepted = True
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        ' Hiding rather than closing keeps the form object alive, so LicenseAccepted can still be
        ' read after the window is dismissed.
        Me.Hide()
    End Sub
    Private Sub btnDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecline.Click
        _LicenseAccepted = False
        Me.DialogResult = Windows.Forms.DialogResult.No

        ' ExitThread stops the message loop on this thread and closes its forms, so declining ends
        ' the whole UI thread rather than only this window.
        Application.ExitThread()
    End Sub

    Public Sub SetLiceseText()
        ' The RTF is built in three concatenated pieces, and doubled quotes are VB escapes for
        ' literal quote marks. The final brace in the third piece closes the document group, so
        ' every piece must be joined before the assignment below.
        Dim wlcRTF As String = "{\rtf1\ansi\ansicpg1252\deff0{\fonttbl{\f0\froman\fprq2\fcharset0 Times New Roman;}{\f1\fnil\fcharset0 MS Sans Serif;}}\viewkind4\uc1\pard\qj\lang1033\b\f0\fs24 RULES OF BUSINESS\par \b0\tab Copyright is reserved with the manufacturer.\par \tab This software titled \ldblquote Dortaza On Integral Package to Service Tax \rdblquote  is granted to use to the user as per the acceptance of the ENDUSER LICENCE AGREEMENT by the user to the manufacturer as the following manner.\par \tab This software is granted for use and using the software is meant and deemed as acceptance to the end user license agreement and the terms.\par \tab This End user License agreement herein after called ""EULA"" is a legal agreement between you (neither an individual or a single entity) and the manufacturer M/S. Dortaza legal Disclosures 12,Example Street, Sample Town, Sample State, India - 000 000 herein after called the ""manufacturer"" of the software, and the software herein after referred the said ""software"".\par \tab That this EULA initiates your legal acceptance by installing copying downloading, accessing or other wise using the said the software, you agree to be bound by the terms of this EULA.\par \b GRANTING LICENSE:"
        wlcRTF += "\par \b0\tab Manufacture grants you this license to use one copy of the said software as single use. ""USE"" means storing, loading, installing executing the usage provided in the software, you mannot reproduce or transmit to any form by any means or any nature.\par \tab You mannot modify the software or disable any licensing on control features of the software.\par \tab You mannot rent or sublease the software to any third party. \par \tab This software is featured for updation (barring unforeseen happenings) and the licence fee towards the same will be declared in time to time.\par On receipt of the charges towards the updation the manufacturer will dispatch the updated version of the Software and the User should return the previous version, which is already hold by him  to the manufacturer by any reliable mode of post.\par Duration of usage is restricted to the periodicity of the said software and the receipt of charges towards the same\par      Activation \tab ID will be given at once for each versions of the said software\par       Subscription period is twelve months from the date of the bill of the \ldblquote Dortaza Legal Media, 12 Example Street Sample Town-000000 and the user can select the updation in subscription as quarterly or half yearly basis by remitting the required amount towards the same\par "
        wlcRTF += "\par \b OWNERSHIP\par \b0 \par \tab This software is owned copyright by manufacturer; your license confers no title or ownership in the software and is not a sale of any right in the software.\par \par \b LIABILITY\par \b0\tab This software is prepared with due care and utmost diligence and states that neither manufacturer nor the developer or seller does not hold any responsibility or any damage or loss against the mistakes that may have in advertently crept in.\par \b JURISIDICTION\par \pard\brdrb\brdrs\brdrw30\brsp20 \qj\b0\tab All Disputes are subject to Chennai Jurisdiction only.\par \pard\qj \par Do you accept all the terms of preceding  Licence agreement ? If you Choose no set up will close. To install Dortaza on Integral Package to Service Tax , You must accept this agreement.\par   \par \pard\f1\fs17 \par }"
        ' Assigning to Rtf parses the markup and replaces any existing content, and it throws if
        ' the markup is malformed.
        txtLicense.Rtf = wlcRTF
    End Sub

End Class
