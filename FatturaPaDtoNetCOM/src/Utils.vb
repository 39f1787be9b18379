' Converts loosely typed values, such as DataRow cells or COM arguments that may be Nothing or
' DBNull, into typed values or strings with a fallback the caller chooses, and provides the null
' checks these share. Every function that calls IsNullableWithoutValue tests Nothing first,
' because that check dereferences its argument. The module also forwards logging to ErrorLog,
' picks a test-server address from the environment and sets the TLS protocol for outgoing calls.
' It also wraps a single web-service call so that its client is closed afterwards, or aborted when
' closing is not possible.
Option Compare Text

Imports System.Net

'COMVISIBLE false, classi interne dotnet non igestite per interop com
<System.Runtime.InteropServices.ComVisible(False)>
Friend Module Utils

    ''' <summary>
    ''' Forwards to ErrorLog.Log with the same arguments. By default the description is empty and
    ''' the whole stack is logged.
    ''' </summary>
    Public Sub Log(ex As Exception, Optional ErrorDescription As String = "", Optional LogAllStack As Boolean = True)
        ErrorLog.Log(ex, ErrorDescription, LogAllStack)
    End Sub
    ''' <summary>
    ''' Forwards to ErrorLog.LogMessage. The message inspectors in WebServiceClient call it with
    ''' pIncludeDateTime True.
    ''' </summary>
    Public Sub LogMessage(pString As String, Optional pIncludeDateTime As Boolean = False)
        ErrorLog.LogMessage(pString, pIncludeDateTime)
    End Sub

    ''' <summary>
    ''' Keeps blank strings as values, so "" reaches CInt and throws InvalidCastException instead of
    ''' returning Nothing.
    ''' </summary>
    Public Function NullToNullableInt(pIntegerObj As Object) As Integer?
        Return NullToNullableInt(pIntegerObj, False)
    End Function
    ''' <summary>
    ''' Nothing and DBNull give Nothing. With pEmprtyStringAsNull, a blank or whitespace-only value,
    ''' tested through NullToString, also gives Nothing: "   " gives Nothing and "12" gives 12.
    ''' Anything else goes through CInt, which rounds halves to even (2.5 gives 2) and throws on
    ''' text that is not a number.
    ''' </summary>
    Public Function NullToNullableInt(pIntegerObj As Object, pEmprtyStringAsNull As Boolean) As Integer?
        If pIntegerObj Is Nothing Then
            Return Nothing
        ElseIf TypeOf pIntegerObj Is DBNull Then
            Return Nothing
        ElseIf (pEmprtyStringAsNull) Then
            If NullToString(pIntegerObj).Trim = "" Then
                Return Nothing
            Else
                Return CInt(pIntegerObj)
            End If
        Else
            Return CInt(pIntegerObj)
        End If
    End Function
    ''' <summary>
    ''' Same rules as NullToNullableInt, but with CLng, so values outside the Long range throw
    ''' OverflowException.
    ''' </summary>
    Public Function NullToNullableLong(pLongObj As Object, pEmprtyStringAsNull As Boolean) As Long?
        If pLongObj Is Nothing Then
            Return Nothing
        ElseIf TypeOf pLongObj Is DBNull Then
            Return Nothing
        ElseIf (pEmprtyStringAsNull) Then
            If NullToString(pLongObj).Trim = "" Then
                Return Nothing
            Else
                Return CLng(pLongObj)
            End If
        Else
            Return CLng(pLongObj)
        End If
    End Function
    ''' <summary>
    ''' Same rules, but with CDate. A string is parsed with the current culture, so the same
    ''' day/month text can give different dates under different regional settings.
    ''' </summary>
    Public Function NullToNullableDate(pDateObj As Object, pEmprtyStringAsNull As Boolean) As Date?
        If pDateObj Is Nothing Then
            Return Nothing
        ElseIf TypeOf pDateObj Is DBNull Then
            Return Nothing
        ElseIf (pEmprtyStringAsNull) Then
            If NullToString(pDateObj).Trim = "" Then
                Return Nothing
            Else
                Return CDate(pDateObj)
            End If
        Else
            Return CDate(pDateObj)
        End If
    End Function


    ''' <summary>
    ''' Nothing, DBNull and an empty Nullable all give pReturnValueOnDBNullOrNothing, which is 0 by
    ''' default. Any other value goes through CDec, which throws when it cannot convert.
    ''' </summary>
    Public Function NullToDecimal(pDecimalObj As Object, Optional pReturnValueOnDBNullOrNothing As Decimal = 0) As Decimal
        If pDecimalObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pDecimalObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pDecimalObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CDec(pDecimalObj)
        End If
    End Function

    Public Function NullToDouble(pDoubleObj As Object, Optional pReturnValueOnDBNullOrNothing As Double = 0) As Double
        If pDoubleObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pDoubleObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pDoubleObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CDbl(pDoubleObj)
        End If
    End Function

    Public Function NullToSingle(pSingleObj As Object, Optional pReturnValueOnDBNullOrNothing As Single = 0) As Single
        If pSingleObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pSingleObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pSingleObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CSng(pSingleObj)
        End If
    End Function

    ''' <summary>
    ''' CBool accepts numbers and strings: 0 gives False, any other number gives True, and "True" or
    ''' "False" parse. Any other text throws.
    ''' </summary>
    Public Function NullToBool(pBooleanObj As Object, Optional pReturnValueOnDBNullOrNothing As Boolean = False) As Boolean
        If pBooleanObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pBooleanObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pBooleanObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CBool(pBooleanObj)
        End If
    End Function

    ''' <summary>
    ''' For a Boolean?, both tests amount to HasValue being False, so a missing value gives the
    ''' fallback and a present one is returned as it is.
    ''' </summary>
    Public Function NullToBool(pBooleanNullable As Boolean?, Optional pReturnValueOnDBNullOrNothing As Boolean = False) As Boolean
        If pBooleanNullable Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf Not pBooleanNullable.HasValue Then
            Return pReturnValueOnDBNullOrNothing
        Else
            Return pBooleanNullable.Value
        End If
    End Function

    ''' <summary>
    ''' Only DBNull is replaced. Nothing and every other value, including an empty Nullable, pass
    ''' through unchanged.
    ''' </summary>
    Public Function NullToNothing(pObj As Object, Optional pReturnValueOnDBNull As Object = Nothing) As Object
        If TypeOf pObj Is DBNull Then
            Return pReturnValueOnDBNull
        Else
            Return pObj
        End If
    End Function

    ''' <summary>
    ''' The fallback defaults to an empty string, so callers that want 0 must pass it. Values that
    ''' are present are returned without any conversion.
    ''' </summary>
    Public Function NullToZero(pObj As Object, Optional pReturnValueOnDBNullOrNothing As Object = "") As Object
        If pObj Is Nothing Then             'NULLO
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is DBNull Then  'DBNULL
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return pObj
        End If
    End Function


    ''' <summary>
    ''' Strings come back untrimmed. Other values use their own ToString, so numbers and dates
    ''' follow the current culture.
    ''' </summary>
    Public Function NullToString(pObj As Object, Optional pReturnValueOnDBNullOrNothing As String = "") As String
        If pObj Is Nothing Then             'NULLO
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is DBNull Then  'DBNULL
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is String Then
            Return CType(pObj, String)
        Else
            Return pObj.ToString
        End If
    End Function
    ''' <summary>
    ''' A string is returned unchanged even when it holds a date. Only a non-string value that
    ''' IsDate accepts, such as a DateTime, is cut to its short date form, which drops any time
    ''' part.
    ''' </summary>
    Public Function NullToShortDateString(pObj As Object, Optional pReturnValueOnDBNullOrNothing As String = "") As String
        If pObj Is Nothing Then             'NULLO
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is DBNull Then  'DBNULL
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is String Then
            Return CType(pObj, String)
        ElseIf IsDate(pObj) Then
            Return (CType(pObj, DateTime)).ToShortDateString
        Else
            Return pObj.ToString
        End If
    End Function

    ''' <summary>
    ''' The fallback defaults to -1, so a caller cannot tell a stored -1 from a missing value unless
    ''' it passes another fallback. CInt rounds fractions to even.
    ''' </summary>
    Public Function NullToInt(pIntegerObj As Object, Optional pReturnValueOnDBNullOrNothing As Integer = -1) As Integer
        If pIntegerObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pIntegerObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pIntegerObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CInt(pIntegerObj)
        End If
    End Function
    ''' <summary>
    ''' Same as NullToInt, but with CLng and the same -1 default fallback.
    ''' </summary>
    Public Function NullToLong(pIntegerObj As Object, Optional pReturnValueOnDBNullOrNothing As Long = -1) As Long
        If pIntegerObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pIntegerObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pIntegerObj) Then 'Controllo Nullable(of xx) senza valore
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CLng(pIntegerObj)
        End If
    End Function

    ''' <summary>
    ''' Blank and whitespace-only strings count as missing here, unlike in NullToDate. Otherwise
    ''' CDate converts the value and FormatDateTime formats it, as a short date by default, so the
    ''' output follows the regional settings.
    ''' </summary>
    Public Function NullToDateString(pDateObj As Object, Optional pDateFormat As DateFormat = DateFormat.ShortDate, Optional pReturnValueOnDBNullOrNothing As String = "") As String
        If pDateObj Is Nothing OrElse TypeOf pDateObj Is DBNull OrElse IsNullableWithoutValue(pDateObj) OrElse (NullToString(pDateObj).Trim = "") Then
            Return pReturnValueOnDBNullOrNothing
        Else
            Return FormatDateTime(CDate(pDateObj), pDateFormat)
        End If
    End Function
    ''' <summary>
    ''' There is no default fallback, so every caller states the date to use. A blank string is not
    ''' treated as missing and makes CDate throw.
    ''' </summary>
    Public Function NullToDate(pDateObj As Object, pReturnValueOnDBNullOrNothing As DateTime) As Date
        If pDateObj Is Nothing OrElse TypeOf pDateObj Is DBNull OrElse IsNullableWithoutValue(pDateObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CDate(pDateObj)
        End If
    End Function

    ''' <summary>
    ''' True for Nothing or for a collection with no items.
    ''' </summary>
    Public Function IsNullOrEmpty(pCollection As ICollection) As Boolean
        Return pCollection Is Nothing OrElse pCollection.Count = 0
    End Function

    ''' <summary>
    ''' Dereferences pObj, so the caller must rule out Nothing first, as every caller in this module
    ''' does. It returns the negation of HasValue, read through reflection, only when the runtime
    ''' type is generic with a single type argument that is exactly the Nullable class. For any
    ''' other object it returns False.
    ''' </summary>
    Public Function IsNullableWithoutValue(pObj As Object) As Boolean
        If pObj.GetType.IsGenericType AndAlso pObj.GetType.GetGenericArguments.Length = 1 AndAlso (pObj.GetType.GetGenericArguments(0) Is GetType(Nullable)) Then
            Return Not CBool(pObj.GetType.GetProperty("HasValue", GetType(Boolean)).GetValue(pObj, Nothing))
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Applies the same type test as IsNullableWithoutValue without reading HasValue, and likewise
    ''' needs an argument that is not Nothing.
    ''' </summary>
    Public Function IsNullableType(pObj As Object) As Boolean
        If pObj.GetType.IsGenericType AndAlso pObj.GetType.GetGenericArguments.Length = 1 AndAlso (pObj.GetType.GetGenericArguments(0) Is GetType(Nullable)) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Treats Nothing, DBNull and an empty Nullable as missing. Strings, even blank ones, count as
    ''' values.
    ''' </summary>
    Public Function IsNullOrNothing(pObj As Object) As Boolean
        Return pObj Is Nothing OrElse TypeOf pObj Is DBNull OrElse IsNullableWithoutValue(pObj)
    End Function

    ''' <summary>
    ''' With pEmptyStringAreLikeNull, a string that is empty or all whitespace also counts as
    ''' missing, as in IsNullOrNothingOrEmptyString. Without it, this behaves like the one-argument
    ''' overload.
    ''' </summary>
    Public Function IsNullOrNothing(pObj As Object, pEmptyStringAreLikeNull As Boolean) As Boolean
        If pEmptyStringAreLikeNull Then
            Return pObj Is Nothing OrElse TypeOf pObj Is DBNull OrElse IsNullableWithoutValue(pObj) OrElse (TypeOf pObj Is String AndAlso (CStr(pObj) = String.Empty OrElse CStr(pObj).Trim = ""))
        Else
            Return pObj Is Nothing OrElse TypeOf pObj Is DBNull OrElse IsNullableWithoutValue(pObj)
        End If
    End Function

    Public Function IsNullOrNothingOrEmptyString(pObj As Object) As Boolean
        Return pObj Is Nothing OrElse TypeOf pObj Is DBNull OrElse IsNullableWithoutValue(pObj) OrElse (TypeOf pObj Is String AndAlso (CStr(pObj) = String.Empty OrElse CStr(pObj).Trim = ""))
    End Function

    ''' <summary>
    ''' The test-server address, unless the environment variable pVariable names another one.
    ''' </summary>
    Public Function TestServerUrl(pVariable As String, pDefaultUrl As String) As String
        ' Returns pDefaultUrl when the variable is unset or empty, so clearing the variable
        ' restores the default.
        Dim url As String = Environment.GetEnvironmentVariable(pVariable)
        Return If(String.IsNullOrEmpty(url), pDefaultUrl, url)
    End Function

    ''' <summary>
    ''' Sets the process-wide protocol that ServicePointManager applies to HTTPS connections opened
    ''' afterwards, so it has to run before the web-service calls it should affect.
    ''' </summary>
    Sub ForceTls12_13()
        ' Tries the numeric protocol value first. Setting SecurityProtocol throws
        ' NotSupportedException when the runtime does not accept a value.
        Try
            'TLS1.3 flag hidden
            ServicePointManager.SecurityProtocol = CType(15360, SecurityProtocolType)
        Catch ex As Exception
            ' Falls back to TLS 1.2 alone. If that also throws, the exception is swallowed and the
            ' previous protocol setting stays in place.
            Try
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Catch ex2 As Exception
                'Nel 2020 il webservice di fattura PA è mandatorio https TLS 1.2/1.3, serve win7 SP1
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Runs one call on a client built for it, then closes the client, or aborts it when its
    ''' channel has faulted or does not close.
    ''' </summary>
    Public Function ChiamaWS(Of TClient As ServiceModel.ICommunicationObject, T)(ByVal wsclient As TClient, ByVal chiamata As Func(Of TClient, T)) As T
        ' The call's result or exception leaves only after the Finally block has closed or aborted
        ' the client, so wsclient cannot be used again afterwards.
        Try
            Return chiamata(wsclient)
        Finally
            ' Close on a faulted channel throws, so a faulted client is aborted directly.
            If wsclient.State = ServiceModel.CommunicationState.Faulted Then
                wsclient.Abort()
            Else
                ' When Close fails with a CommunicationException or a TimeoutException, the client
                ' is aborted so the channel is released. Any other exception from Close propagates
                ' and replaces an exception thrown by the call.
                Try
                    wsclient.Close()
                Catch ex As ServiceModel.CommunicationException
                    wsclient.Abort()
                Catch ex As TimeoutException
                    wsclient.Abort()
                End Try
            End If
        End Try
    End Function

End Module
