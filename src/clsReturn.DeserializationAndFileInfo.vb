Option Strict Off

Imports System.Xml.Serialization
Imports System.IO
Imports System.Data.SqlServerCe

Imports DortazaUtilties.clsUtilities
Imports System.Security.Cryptography
Imports System.ComponentModel

Partial Public Class clsReturn
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Shared backing value returned by Extension, so one value serves every clsReturn instance.
    ''' </summary>
    Private Shared _Extension As String

    ''' <summary>
    ''' Reads an encrypted return file back into a clsReturn. On success it returns the instance and
    ''' sets exMessage to "Success". On failure it returns Nothing and sets exMessage to the
    ''' exception's message. No exception escapes, so callers must test the result for Nothing.
    ''' exMessage is Optional and ByRef, so a caller that omits it gets no reason for a failure.
    ''' </summary>
    Public Shared Function Deserialize(ByVal FileName As String _
                        , Optional ByRef exMessage As String = "") _
                         As clsReturn
        Dim Serializer As XmlSerializer = Nothing
        Dim cs As CryptoStream = Nothing, f As FileStream = Nothing
        Dim RetInstance As clsReturn
        Dim utf8 As New System.Text.UTF8Encoding()
        ' The key and IV are built from fixed literals through UTF-8, one byte per ASCII
        ' character. TripleDES takes a 16- or 24-byte key and an 8-byte IV, so a literal of any
        ' other length makes CreateDecryptor throw. That lands in the outer Catch and returns
        ' Nothing. A file can only be read if it was encrypted with the same key, the same IV and
        ' the provider's default mode and padding.
        Dim key As Byte() = utf8.GetBytes("SIXTEENLENGHTSTR")
        Dim IV As Byte() = utf8.GetBytes("EIGHTCHR")
        RetInstance = Nothing


        Try
            Dim des As New Security.Cryptography.TripleDESCryptoServiceProvider()
            Dim inDecryptor As ICryptoTransform = des.CreateDecryptor(key, IV)

            ' FileMode.Open throws when the file does not exist. The outer Catch handles it, so a
            ' missing file yields Nothing with the system message in exMessage.
            f = New FileStream(FileName, FileMode.Open, FileAccess.Read)

            ' Decryption happens as the serializer reads, so on this path the plain XML is never
            ' held whole in memory or written to disk.
            cs = New Security.Cryptography.CryptoStream(f, inDecryptor, System.Security.Cryptography.CryptoStreamMode.Read)
            Serializer = New XmlSerializer(GetType(clsReturn))
            Try
                ' With Option Strict Off, the Object returned by Deserialize is converted to
                ' clsReturn at run time. XmlSerializer reports unreadable XML as
                ' InvalidOperationException, and only that type switches to the temp-file path
                ' below. Any other exception type goes straight to the outer Catch.
                RetInstance = Serializer.Deserialize(cs)
                ' Only this path sets OnceSerialized. An instance read through the temp-file
                ' fallback keeps whatever value deserialization gave it.
                RetInstance.OnceSerialized = True
            Catch ex As InvalidOperationException
                ' GetTempFileName creates an empty file with a unique name, which becomes the
                ' target handed to writeDecrContent.
                Dim ctempFileName As String = My.Computer.FileSystem.GetTempFileName()
                Try
                    ' The fallback starts again from FileName, not from the partly read cs, and
                    ' then deserializes the temp file with the same serializer. If this second
                    ' attempt throws, the exception passes through the Finally to the outer Catch,
                    ' and the method returns Nothing.
                    writeDecrContent(FileName, ctempFileName)
                    Using fl = New System.IO.FileStream(ctempFileName, FileMode.Open)
                        RetInstance = Serializer.Deserialize(fl)
                    End Using
                Finally
                    Try
                        ' The temp file is removed whether or not the fallback worked. A failed
                        ' delete is swallowed so that it cannot replace either the result or the
                        ' real error.
                        System.IO.File.Delete(ctempFileName)
                    Catch exa As Exception
                    End Try
                End Try
            End Try

            ' These three calls run in this order on every instance that was read. They have no
            ' local Try, so an exception from any of them makes the method return Nothing.
            Call RetInstance.RecreateCalculatorsRowEventHandlers()
            Call RetInstance.MakeLinkAmongCalculators()
            Call RetInstance.DeleteDuplicatesInA10_5andA10_6List()

            ' This block is best effort. If a part such as PartK or PartI12 is Nothing, the
            ' exception is swallowed and the remaining steps are skipped. The instance is still
            ' returned with "Success".
            Try
#Region "Default Clause Checking - not to be bughered by laying user"
                ' These four flags are forced to True on every load, overriding whatever the file
                ' held.
                RetInstance.PartK.A_ClasueChecked = True
                RetInstance.PartK.B_ClasueChecked = True
                RetInstance.PartK.C_ClasueChecked = True
                RetInstance.PartK.E_ClasueChecked = True
#End Region
#Region "Default Yes for Part A - Do you have CENVAT Credit"
                ' HaveCenvatCredit is recomputed from the loaded figures instead of being kept
                ' from the file. It becomes True when D2_Total or G2_Total is at least 1, when any
                ' of the thirteen six-period sums below is above 0, or when either I12 item text
                ' reads YES.
                Dim flag As Boolean = (RetInstance.PartD.D2_Total >= 1 _
                    OrElse RetInstance.PartG.G2_Total >= 1)
                ' Each OrElse stops evaluating once flag is True. The test is on the sum, not on
                ' each field, so values can cancel. For example, First 100 and Second -100 sum to
                ' 0 and do not count.
                flag = (flag OrElse (RetInstance.PartI12.I2_1_First _
                                + RetInstance.PartI12.I2_1_Second _
                                + RetInstance.PartI12.I2_1_Third _
                                + RetInstance.PartI12.I2_1_Fourth _
                                + RetInstance.PartI12.I2_1_Fifth _
                                + RetInstance.PartI12.I2_1_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI12.I2_5_First _
                                + RetInstance.PartI12.I2_5_Second _
                                + RetInstance.PartI12.I2_5_Third _
                                + RetInstance.PartI12.I2_5_Fourth _
                                + RetInstance.PartI12.I2_5_Fifth _
                                + RetInstance.PartI12.I2_5_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI31.I3_1_First _
                                + RetInstance.PartI31.I3_1_Second _
                                + RetInstance.PartI31.I3_1_Third _
                                + RetInstance.PartI31.I3_1_Fourth _
                                + RetInstance.PartI31.I3_1_Fifth _
                                + RetInstance.PartI31.I3_1_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI31.I3_2_7_First _
                                + RetInstance.PartI31.I3_2_7_Second _
                                + RetInstance.PartI31.I3_2_7_Third _
                                + RetInstance.PartI31.I3_2_7_Fourth _
                                + RetInstance.PartI31.I3_2_7_Fifth _
                                + RetInstance.PartI31.I3_2_7_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI31.I3_3_9_First _
                                + RetInstance.PartI31.I3_3_9_Second _
                                + RetInstance.PartI31.I3_3_9_Third _
                                + RetInstance.PartI31.I3_3_9_Fourth _
                                + RetInstance.PartI31.I3_3_9_Fifth _
                                + RetInstance.PartI31.I3_3_9_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI31.I3_4_First _
                                + RetInstance.PartI31.I3_4_Second _
                                + RetInstance.PartI31.I3_4_Third _
                                + RetInstance.PartI31.I3_4_Fourth _
                                + RetInstance.PartI31.I3_4_Fifth _
                                + RetInstance.PartI31.I3_4_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI32.I3_1_First _
                                + RetInstance.PartI32.I3_1_Second _
                                + RetInstance.PartI32.I3_1_Third _
                                + RetInstance.PartI32.I3_1_Fourth _
                                + RetInstance.PartI32.I3_1_Fifth _
                                + RetInstance.PartI32.I3_1_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI32.I3_2_7_First _
                                + RetInstance.PartI32.I3_2_7_Second _
                                + RetInstance.PartI32.I3_2_7_Third _
                                + RetInstance.PartI32.I3_2_7_Fourth _
                                + RetInstance.PartI32.I3_2_7_Fifth _
                                + RetInstance.PartI32.I3_2_7_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI32.I3_3_5_First _
                                + RetInstance.PartI32.I3_3_5_Second _
                                + RetInstance.PartI32.I3_3_5_Third _
                                + RetInstance.PartI32.I3_3_5_Fourth _
                                + RetInstance.PartI32.I3_3_5_Fifth _
                                + RetInstance.PartI32.I3_3_5_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI32.I3_4_First _
                                + RetInstance.PartI32.I3_4_Second _
                                + RetInstance.PartI32.I3_4_Third _
                                + RetInstance.PartI32.I3_4_Fourth _
                                + RetInstance.PartI32.I3_4_Fifth _
                                + RetInstance.PartI32.I3_4_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI33.I3_1_First _
                                + RetInstance.PartI33.I3_1_Second _
                                + RetInstance.PartI33.I3_1_Third _
                                + RetInstance.PartI33.I3_1_Fourth _
                                + RetInstance.PartI33.I3_1_Fifth _
                                + RetInstance.PartI33.I3_1_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI33.I3_2_7_First _
                                + RetInstance.PartI33.I3_2_7_Second _
                                + RetInstance.PartI33.I3_2_7_Third _
                                + RetInstance.PartI33.I3_2_7_Fourth _
                                + RetInstance.PartI33.I3_2_7_Fifth _
                                + RetInstance.PartI33.I3_2_7_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI33.I3_3_5_First _
                                + RetInstance.PartI33.I3_3_5_Second _
                                + RetInstance.PartI33.I3_3_5_Third _
                                + RetInstance.PartI33.I3_3_5_Fourth _
                                + RetInstance.PartI33.I3_3_5_Fifth _
                                + RetInstance.PartI33.I3_3_5_Sixth) > 0)
                flag = (flag OrElse (RetInstance.PartI33.I3_4_First _
                                + RetInstance.PartI33.I3_4_Second _
                                + RetInstance.PartI33.I3_4_Third _
                                + RetInstance.PartI33.I3_4_Fourth _
                                + RetInstance.PartI33.I3_4_Fifth _
                                + RetInstance.PartI33.I3_4_Sixth) > 0)

                ' The text test ignores case and surrounding spaces. " yes " becomes "YES", so
                ' HaveCenvatCredit is set to True even when every amount is 0.
                If Not (flag _
                        OrElse UCase(Trim(RetInstance.PartI12.ExcemptedOrNonTaxableItem)) = "YES" _
                        OrElse UCase(Trim(RetInstance.PartI12.ExcemptedExcisableGoodsItem)) = "YES") Then
                    RetInstance.PartA.HaveCenvatCredit = False
                Else
                    RetInstance.PartA.HaveCenvatCredit = True
                End If
#End Region
            Catch ex As Exception
            End Try

            ' Failures inside the defaults block do not prevent this, because that block swallows
            ' its own exceptions.
            exMessage = "Success"
            Return RetInstance
        Catch ex As Exception
            ' The box appears only while a debugger is attached, and its OK/Cancel result is not
            ' used. {0} is the newline, so the text is "Deserialize : " followed by the Err and
            ' Stack parts on separate lines.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Deserialize ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
            exMessage = ex.Message
            Return Nothing
        Finally
            ' The CryptoStream is closed before the FileStream it wraps. Each close has its own
            ' Try so that one failure cannot skip the other. An exception thrown in a Finally
            ' would replace the Return value, so both are swallowed.
            Try
                If cs IsNot Nothing Then
                    cs.Close()
                    cs = Nothing
                End If
            Catch ex As Exception
            End Try
            ' Closing cs normally closes f as well, so this is usually a second Close on a stream
            ' that is already closed.
            Try
                If f IsNot Nothing Then
                    f.Close()
                    f = Nothing
                End If
            Catch ex As Exception

            End Try
        End Try
    End Function

    Friend Shared ReadOnly Property Extension() As String
        Get
            Return _Extension
        End Get
    End Property

    Public Property ReturnFileName() As String
        Get
            Return _RetFileName
        End Get
        Set(ByVal value As String)
            _RetFileName = value
        End Set
    End Property

    Public Property FileCtreated() As Date
        Get
            Return m_FileCtreated
        End Get
        Set(ByVal value As Date)
            ' The inequality test only avoids a redundant assignment. No PropertyChanged is
            ' raised, so bindings are not told of the new date.
            If m_FileCtreated <> value Then m_FileCtreated = value
        End Set
    End Property

    Public Property FileModified() As Date
        Get
            Return m_FileModified
        End Get
        Set(ByVal value As Date)
            If m_FileModified <> value Then m_FileModified = value
        End Set
    End Property

    ''' <summary>
    ''' Callers outside the class can only read this value. _Version changes only through code
    ''' inside clsReturn.
    ''' </summary>
    Public ReadOnly Property Version() As String
        Get
            Return _Version
        End Get
    End Property

    Public Property CreatedVersion() As String
        Get
            Return _CreatedVersion
        End Get
        Set(ByVal value As String)
            _CreatedVersion = value
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Uses clsPartI12's delegate type, so subscribers receive the sender and a ByRef Confirmed
    ''' flag that they may change.
    ''' </summary>
    Public Event ConfirmChange_I3_1_Yes As clsPartI12.ConfirmChange_I3_1_YesEventHandler

    ''' <summary>
    ''' Forwards PartI12's confirmation request to subscribers of this class, but only for schema
    ''' versions SIX to NINE. Confirmed is passed on ByRef, so a value set by a subscriber flows
    ''' back to the code in PartI12 that raised the event. Subscribers see this clsReturn as the
    ''' sender, not the PartI12 instance. The Handles clause needs m_PartI12 to be declared
    ''' WithEvents.
    ''' </summary>
    Private Sub m_PartI12_ConfirmChange_I3_1_Yes(ByVal sender As Object, ByRef Confirmed As Boolean) Handles m_PartI12.ConfirmChange_I3_1_Yes
        Select Case SchemaVersion
            Case enmSchemaVersions.SIX _
                    , enmSchemaVersions.SEVEN _
                    , enmSchemaVersions.EIGHT _
                    , enmSchemaVersions.NINE
                RaiseEvent ConfirmChange_I3_1_Yes(Me, Confirmed)
            ' For any other schema version nothing is raised, and Confirmed keeps the value the
            ' raiser passed in.
            Case Else

        End Select
    End Sub

End Class
