' Sends push messages for the current store and takes card payments, both from the main form. The
' push path runs from btnSend_Click to doSendPushNotificationAll, which reads the store's two push
' credentials through getOneSignal and posts one JSON request to the push endpoint.
' getTargetCustomers builds lists of customer IDs from the users and orders tables, chosen by an
' index. The payment path runs from btnPay_Click, which checks the card fields, to doPay and then
' doProcess, which posts a form-encoded request to the gateway, parses the reply with
' splitResponse and turns the result codes into text. Both database helpers open and close the
' shared DBConnection themselves, so it must be closed when they are called.
Imports System.Data.SqlClient
Imports System.IO
Imports MetroFramework
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

#Region "Push Notifications"

    ''' <summary>
    ''' Returns the IDs of users who accept pushes (t_push = 1) and are visible (t_show = 1), and
    ''' who belong to the store through t_storeID or through any order there. Index 0 takes all of
    ''' them. Index 1 keeps those with at least one visible order at the store. Index 2 keeps those
    ''' with a visible order in the last 30 days of the server clock. Index 3, and any other value
    ''' such as 5 or -1, keeps those without such a recent order.
    ''' </summary>
    Function getTargetCustomers(ByVal index As Integer) As List(Of Integer)
        Dim sql As String = ""
        If index = 0 Then
            sql = "select t_userID from users where (t_storeID = @storeID or t_userID in (select t_customerID from orders where t_storeID = @storeID)) and t_push = 1 and t_show = 1"
        ElseIf index = 1 Then
            sql = "select t_userID from users where (t_storeID = @storeID or t_userID in (select t_customerID from orders where t_storeID = @storeID)) and t_push = 1 and t_show = 1 and t_userID in (select distinct t_customerID from orders where t_storeID = @storeID and t_show = 1)"
        ElseIf index = 2 Then
            sql = "select t_userID from users where (t_storeID = @storeID or t_userID in (select t_customerID from orders where t_storeID = @storeID)) and t_push = 1 and t_show = 1 and t_userID in (select distinct t_customerID from orders where t_storeID = @storeID and t_show = 1 and t_date > DATEADD(DAY,-30,GETDATE()))"
        Else
            sql = "select t_userID from users where (t_storeID = @storeID or t_userID in (select t_customerID from orders where t_storeID = @storeID)) and t_push = 1 and t_show = 1 and t_userID not in (select distinct t_customerID from orders where t_storeID = @storeID and t_show = 1 and t_date > DATEADD(DAY,-30,GETDATE()))"
        End If
        Dim DBCommand As New SqlCommand(sql, DBConnection)
        ' The same @storeID parameter fills every placeholder in each query, including those
        ' inside the subqueries.
        DBCommand.Parameters.AddWithValue("@storeID", storeID)
        Dim DBReader As SqlDataReader
        Dim ccustomers As New List(Of Integer)
        Try
            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            While DBReader.Read()
                ' The column value is converted implicitly to Integer as it is added.
                ccustomers.Add(DBReader("t_userID"))
            End While
        Catch ex As Exception
        Finally
            ' Errors are caught and dropped, so a failed query looks the same as a query with no
            ' matches. Closing here in Finally releases the shared connection for the next helper;
            ' if it was already open, Open throws and an empty list is returned.
            DBCommand.Connection.Close()
        End Try

        Return ccustomers
    End Function

    ''' <summary>
    ''' Checks the message length, asks for confirmation, then sends one push to all tagged
    ''' subscribers, clears the box and switches to metroTabPage8.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' The trimmed text must have 1 to 149 characters. An empty message and one of 150 or more
        ' characters both get the same "less than 150" error.
        If t_message.Text.Trim.Length > 0 And t_message.Text.Trim.Length < 150 Then
            Dim check1 As DialogResult = MetroMessageBox.Show(Me, vbLf & vbLf & "Please, be mindful when sending push notifications otherwise your account will be disabled by Apple and Android (if you send too many notifications). Are you sure you want to continue?", "Confirm Push Notification", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Dim targets As New List(Of Integer)
            Dim targets2 As New List(Of Integer)
            If check1 = Windows.Forms.DialogResult.Yes Then
                ' smsMessages(3) becomes the push heading; the message box text becomes the body.
                doSendPushNotificationAll(smsMessages(3))
                t_message.Text = ""
                MetroMessageBox.Show(Me, "Your push notifications have been sent.", "Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)
                metroTabControl.SelectedTab = metroTabPage8
            End If
            If targets.Count > 0 Then
                t_message.Text = ""
                MetroMessageBox.Show(Me, "Your push notifications have been sent.", "Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)
                metroTabControl.SelectedTab = metroTabPage8
            End If
        Else
            MetroMessageBox.Show(Me, "Your message must be less than 150 characters long.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Posts a single push request whose body is the trimmed message text and whose heading is
    ''' fromStore. Nothing is sent unless exactly one credentials row exists for the store.
    ''' </summary>
    Sub doSendPushNotificationAll(ByVal fromStore As String)
        ' The local takes the form's storeID, so getOneSignal below reads the same store as the
        ' rest of the form.
        Dim storeID As Integer = Me.storeID
        Dim imagesrc As String = "http://images.example/apps/img/pushNotification.png"
        Dim messageTitle As String = t_message.Text.Trim


        Dim request As HttpWebRequest = TryCast(WebRequest.Create(New Common.Constants().PushUrl), HttpWebRequest)

        request.KeepAlive = True
        request.Method = "POST"
        request.ContentType = "application/json; charset=utf-8"

        Dim byteArray As Byte()
        Dim oneSingnalID As New List(Of String)
        oneSingnalID = getOneSignal(storeID)
        ' getOneSignal adds two values per row, so a count of 2 means exactly one row. No row, a
        ' failed query, or two rows (count 4) all end without a request.
        If oneSingnalID.Count = 2 Then
            ' Either of these two first values also stops the send before any header or body is
            ' written.
            If oneSingnalID(0) = "BLOCKED_ONESIGNAL_KEY_1" Or oneSingnalID(0) = "BLOCKED_ONESIGNAL_KEY_2" Then
                Exit Sub
            End If
            ' The first stored value goes in the authorization header after the "Basic " prefix;
            ' the second becomes app_id in the body.
            request.Headers.Add("authorization", "Basic " & oneSingnalID(0))

            ' The filter targets every subscriber of the app that has a DalviViaID tag. The list
            ' from getTargetCustomers is not used here. The message text and store heading are
            ' inserted into the JSON as they are.
            byteArray = System.Text.Encoding.UTF8.GetBytes("{""app_id"": """ & oneSingnalID(1) & """," & """contents"": {""en"": """ & messageTitle & """}," & """headings"": {""en"": """ & fromStore & """}," & """android_background_layout"": {""image"": """ & imagesrc & """, ""headings_color"": ""FF292829"", ""contents_color"": ""FF717274""}," & """filters"": [{""field"": ""tag"", ""key"": ""DalviViaID"", ""relation"": ""exists""}]}")

            Dim strResponse As String = Nothing
            Try
                Using writer = request.GetRequestStream()
                    writer.Write(byteArray, 0, byteArray.Length)
                End Using

                ' Only WebException is caught, so a rejected or failed send leaves strResponse as
                ' Nothing and the method carries on.
                Using responose = TryCast(request.GetResponse(), HttpWebResponse)

                    Using reader As New StreamReader(responose.GetResponseStream())
                        strResponse = reader.ReadToEnd()
                    End Using
                End Using
            Catch ex As WebException
            End Try

            ' Writes the raw service reply, or an empty line when the send failed, to the debug
            ' output only; the caller always reports success.
            Debug.WriteLine(strResponse)
        End If
    End Sub

    ''' <summary>
    ''' Returns t_basic then t_secret for each matching inviteStores row, in pairs, so index 0 is
    ''' always a t_basic value and index 1 its t_secret.
    ''' </summary>
    Function getOneSignal(ByVal t_storeID As Integer) As List(Of String)
        Dim sql As String = "select t_basic, t_secret from inviteStores where t_storeID = @storeID"
        Dim DBCommand As New SqlCommand(sql, DBConnection)
        DBCommand.Parameters.AddWithValue("@storeID", t_storeID)
        Dim DBReader As SqlDataReader
        Dim oneSignal As New List(Of String)
        Try
            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            ' An exception part-way through a row can leave an odd count, which the caller's Count
            ' = 2 check rejects.
            While DBReader.Read()
                oneSignal.Add(DBReader("t_basic"))
                oneSignal.Add(DBReader("t_secret"))
            End While
        Catch ex As Exception
        Finally
            DBCommand.Connection.Close()
        End Try
        Return oneSignal
    End Function

#End Region

    ''' <summary>
    ''' Checks the card form and calls doPay only when every check passes; iErrorCode starts at 0
    ''' and any failed check sets it to 1.
    ''' </summary>
    Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click
        Dim iErrorCode As Integer
        ' Or does not short-circuit, but each operand only reads text, so all four are safe to
        ' evaluate.
        If t_thaiCC.Text.Trim = "" Or t_thaicvn.Text.Trim = "" Or t_thaitotal.Text.Trim = "" Or t_thaiinv.Text.Trim = "" Then
            iErrorCode = 1
        ElseIf t_thaiCC.Text.Trim.Count <> 16 Then
            iErrorCode = 1
        Else
            ' The conversions are kept only for their exceptions: text such as "12a" in any of the
            ' three fields makes one of them throw and marks the input invalid. A 16-digit number
            ' fits in Int64.
            Try
                Dim i As Integer = CInt(t_thaicvn.Text.Trim)
                Dim i64 As Int64 = CLng(t_thaiCC.Text.Trim)
                Dim d As Double = CType(t_thaitotal.Text.Trim, Double)
            Catch ex As Exception
                iErrorCode = 1
            End Try

            ' The security code must be exactly 3 characters, checked after the numeric conversion
            ' above.
            If t_thaicvn.Text.Trim.Length <> 3 Then
                iErrorCode = 1
            End If
        End If

        If iErrorCode = 0 Then
            doPay()
        Else
            'We will return to the screen if the user input some invalid value
            MetroMessageBox.Show(Me, "Please enter all fields in the correct format then try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Gathers the card fields, calls doProcess, and on success shows the paid result and clears
    ''' the inputs; on failure the inputs stay for another try.
    ''' </summary>
    Sub doPay()
        Dim vpc_AccessCode As String = "YOUR_ACCESS_CODE"
        Dim vpc_Merchant As String = "YOUR_MERCHANT_ID"
        Dim vpc_CardNum As String = t_thaiCC.Text
        ' The month is the combo index plus one, stored as text without a leading zero: index 0
        ' gives "1", index 11 gives "12". With nothing selected the index is -1, which gives "0"
        ' here and 2018 for the year.
        Dim vpc_CardExp As String = cboExm.SelectedIndex + 1
        ' The year combo lists the years from 2019, so its index is offset from 2019.
        Dim vpc_CardExpY As String = cboExy.SelectedIndex + 2019
        Dim vpc_CardSecurityCode As String = t_thaicvn.Text
        ' The total text is converted to a number, multiplied by 100 and rounded to Integer, so
        ' "12.50" gives 1250 cents. The conversion follows the current culture's number format.
        Dim vpc_Amount As Integer = t_thaitotal.Text * 100
        Dim vpc_MerchTxnRef As String = t_thaiinv.Text
        Dim vpc_OrderInfo As String = t_thaiinv.Text
        Dim t_software As String = "DalviVia"
        Dim i_transaction_complete As Integer = 0
        ' vpc_CardExpY and vpc_CardExp are both strings, so + joins them as year then month. Year
        ' 2019 with month 1 gives "20191", and 2029 with month 11 gives "202911".
        i_transaction_complete = doProcess(vpc_MerchTxnRef, vpc_OrderInfo, vpc_Amount, vpc_CardNum, vpc_CardExpY + vpc_CardExp, vpc_CardSecurityCode, vpc_AccessCode, vpc_Merchant, t_software)

        ' doProcess returns 1 only for an approved payment; any other value, including -1, is
        ' treated as not paid.
        If i_transaction_complete = 1 Then
            lblCCResults.Text = "Transaction result for '" & t_thaiinv.Text & "': paid."
            t_thaiCC.Text = ""
            t_thaicvn.Text = ""
            t_thaitotal.Text = ""
            t_thaiinv.Text = ""
        Else
            lblCCResults.Text = "ERROR - Not Paid."
        End If
    End Sub

    '************************************************************************************************
    'This function will process the transaction. It will setup the data, send the request and receive 
    'the response from the payment server by performing a URL Request.  
    '************************************************************************************************
    Public Function doProcess(ByVal vpc_MerchTxnRef As String, ByVal vpc_OrderInfo As String, ByVal vpc_Amount As Integer, ByVal vpc_CardNum As String, ByVal vpc_CardExp As String, ByVal vpc_CardSecurityCode As String, ByVal vpc_AccessCode As String, ByVal vpc_Merchant As String, ByVal t_software As String) As Integer
        ' The parsed receipt fields below start empty and are filled from the reply; only the
        ' response code and the error text decide the return value.
        Dim respCode As String = String.Empty
        Dim respMsg As String = String.Empty
        Dim vpcTxnResponseCode As String = String.Empty
        Dim amount As String = String.Empty
        Dim locale As String = String.Empty
        Dim batchNo As String = String.Empty
        Dim command As String = String.Empty
        Dim version As String = String.Empty
        Dim cardType As String = String.Empty
        Dim orderInfo As String = String.Empty
        Dim receiptNo As String = String.Empty
        Dim merchantID As String = String.Empty
        Dim authorizeID As String = String.Empty
        Dim merchTxnRef As String = String.Empty
        Dim transactionNo As String = String.Empty
        Dim acqResponseCode As String = String.Empty
        Dim txnResponseCode As String = String.Empty
        Dim txnResponseCodeDesc As String = String.Empty
        Dim avsResultCode As String = String.Empty
        Dim avsResultCodeDesc As String = String.Empty
        Dim cscResultCode As String = String.Empty
        Dim cscResultCodeDesc As String = String.Empty
        Dim message As String = String.Empty


        Dim isError As String = ""
        ' Stays 0 until the final check sets it to 1 for an approval or -1 otherwise.
        Dim return_val As Integer = 0

        Try
            ' The following variables must be contain valid data in order to continue:
            '=> vpc_MerchTxnRef: This is a unique reference for each transaction.
            '=> vpc_OrderInfo: This variable is required, but can be set to any value, however, different values should be used for each transaction (or leave blank).
            '=> vpc_Amount: This must be a numeric value in cents.

            ServicePointManager.Expect100Continue = True
            ' The second assignment replaces the first, so only TLS 1.2 is set when the request is
            ' sent.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12


            ' Version, command, locale, currency and gateway are fixed values; the amount is an
            ' integer and is not encoded, while every text field is URL-encoded.
            Dim postData As String = "vpc_Version=1&vpc_Command=pay&vpc_AccessCode=" & WebUtility.UrlEncode(vpc_AccessCode) & "&vpc_Merchant=" & WebUtility.UrlEncode(vpc_Merchant) & "&vpc_Locale=en_AU&vpc_Currency=AUD&vpc_Gateway=ssl&vpc_Amount=" & vpc_Amount & "&vpc_OrderInfo=" & WebUtility.UrlEncode(vpc_OrderInfo) & "&vpc_MerchTxnRef=" & WebUtility.UrlEncode(vpc_MerchTxnRef) & "&vpc_CardNum=" & WebUtility.UrlEncode(vpc_CardNum) & "&vpc_CardExp=" & WebUtility.UrlEncode(vpc_CardExp) & "&vpc_CardSecurityCode=" & WebUtility.UrlEncode(vpc_CardSecurityCode) & ""
            Dim url As String = New Common.Constants().GatewayUrl
            Dim objReq As WebClient = New WebClient()
            objReq.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
            ' The body is encoded as ASCII, so any non-ASCII character in a field goes out as "?".
            Dim responseData() As Byte = objReq.UploadData(url, "POST", Encoding.ASCII.GetBytes(postData)) 'the response data will be in bytes.
            ' The reply is decoded as ASCII too, then split into key and value pairs.
            Dim responseBody As String = Encoding.ASCII.GetString(responseData, 0, responseData.Length)
            '================ Receipt Data recd back ===============================

            Dim map As Hashtable = splitResponse(responseBody)

            'Set Variable to display.  These fields will occur in all Receipts
            amount = If(map.ContainsKey("vpc_Amount"), map("vpc_Amount").ToString(), "Unknown")
            orderInfo = If(map.ContainsKey("vpc_OrderInfo"), map("vpc_OrderInfo").ToString(), "Unknown")
            receiptNo = If(map.ContainsKey("vpc_ReceiptNo"), map("vpc_ReceiptNo").ToString(), "Unknown")
            merchantID = If(map.ContainsKey("vpc_Merchant"), map("vpc_Merchant").ToString(), "Unknown")
            authorizeID = If(map.ContainsKey("vpc_AuthorizeId"), map("vpc_AuthorizeId").ToString(), "Unknown")
            merchTxnRef = If(map.ContainsKey("vpc_MerchTxnRef"), map("vpc_MerchTxnRef").ToString(), "Unknown")
            transactionNo = If(map.ContainsKey("vpc_TransactionNo"), map("vpc_TransactionNo").ToString(), "Unknown")
            acqResponseCode = If(map.ContainsKey("vpc_AcqResponseCode"), map("vpc_AcqResponseCode").ToString(), "Unknown")

            ' A reply without vpc_TxnResponseCode gives "Unknown", which can never equal "0", so
            ' the payment is treated as not paid.
            txnResponseCode = If(map.ContainsKey("vpc_TxnResponseCode"), map("vpc_TxnResponseCode").ToString(), "Unknown")
            txnResponseCodeDesc = getResponseDescription(txnResponseCode)
            vpcTxnResponseCode = txnResponseCode

            avsResultCode = If(map.ContainsKey("vpc_AVSResultCode"), map("vpc_AVSResultCode").ToString(), "Unknown")
            avsResultCodeDesc = getAVSDescription(avsResultCode)


            'Check to see if Card Security Code (CSC) feature was used
            cscResultCode = If(map.ContainsKey("vpc_CSCResultCode"), map("vpc_CSCResultCode").ToString(), "Unknown")
            cscResultCodeDesc = getCSCDescription(cscResultCode)


            message = If(map.ContainsKey("vpc_Message"), map("vpc_Message").ToString(), "Unknown")
        Catch ex As Exception

            ' Any failure in sending or parsing puts "51 Exception" and the message text into
            ' isError, which forces the not-paid branch.
            isError = "51 Exception" & ex.Message
        End Try


        ' Both conditions are needed: the gateway must answer "0" and no exception may have
        ' occurred.
        If vpcTxnResponseCode = "0" And isError = "" Then
            return_val = 1
        Else
            ' After a decline without an exception isError is still empty, so the box shows only
            ' its title and no reason.
            MetroMessageBox.Show(Me, isError, "Error / Not Paid.", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            return_val = -1
        End If

        Return return_val

    End Function


    'Hash Table stores data returned from transaction
    Private Function splitResponse(ByVal rawData As String) As Hashtable

        ' create hashtable for results
        Dim map As Hashtable = New Hashtable

        Try
            ' The reply is treated as pairs only if it contains "=" after its first character;
            ' otherwise one vpc_Message entry describes the raw data.
            If rawData.IndexOf("=") > 0 Then
                ' For example, "vpc_TxnResponseCode=0&vpc_Message=Approved" splits into two pairs
                ' and gives two map entries.
                Dim pairArray() As String = rawData.Split("&"c)

                For Each pair As String In pairArray

                    Dim midPoint As Integer = pair.IndexOf("=")

                    ' The key must have at least two characters: in "a=1" the "=" is at index 1
                    ' and the pair is skipped, while "vpc_Amount=100" is kept.
                    If midPoint > 1 Then

                        If pair.Length > midPoint Then
                            ' UnescapeDataString decodes %xx sequences but leaves "+" as it is,
                            ' not as a space.
                            Dim key As String = System.Uri.UnescapeDataString(pair.Substring(0, midPoint))
                            Dim value As String = System.Uri.UnescapeDataString(pair.Substring(midPoint + 1))
                            ' Hashtable.Add throws on a repeated key, so a reply with a duplicate
                            ' key ends in the Catch block below.
                            map.Add(key, value)
                        End If
                    End If
                Next
            Else
                ' The text carries HTML-style tags because it is written as a receipt message, not
                ' as plain text.
                map.Add("vpc_Message", ("The data contained in the response was not a valid receipt.<br/>" & vbLf & "The data was: <pre>" & rawData & "</pre><br/>" & vbLf))
            End If

            Return map
        Catch ex As Exception

            ' Pairs added before the failure stay in the map, together with this message and the
            ' exception text.
            map.Add("vpc_Message", (vbLf & "The was an exception parsing the response data.<br/>" & vbLf & "The data was: <pre>" & rawData & "</pre><br/>" & vbLf & "<br/>" & vbLf & "Exception: " & ex.ToString() & "<br/>" & vbLf))
            Return map
        End Try
    End Function


    '**************************************************************************************************************************
    ' This method uses the QSI Response code retrieved from the Digital
    ' Receipt and returns an appropriate description for the QSI Response Code
    '
    ' @param vResponseCode String containing the QSI Response Code
    ' @return String containing the appropriate description
    '**************************************************************************************************************************
    Private Function getResponseDescription(ByVal vResponseCode As String) As String

        ' An empty code keeps "Unknown"; a code that matches no case, including the "Unknown"
        ' placeholder from doProcess, gives "Unable to be determined".
        Dim result As String = "Unknown"

        ' check if a single digit response code
        If vResponseCode.Length > 0 Then

            ' Matching is exact and case-sensitive, so "a" does not match "A".
            Select Case vResponseCode
                Case "0"
                    result = "Transaction Successful"
                Case "1"
                    result = "Transaction Declined"
                Case "2"
                    result = "Bank Declined Transaction"
                Case "3"
                    result = "No Reply from Bank"
                Case "4"
                    result = "Expired Card"
                Case "5"
                    result = "Insufficient Funds"
                Case "6"
                    result = "Error Communicating with Bank"
                Case "7"
                    result = "Payment Server detected an error"
                Case "8"
                    result = "Transaction Type Not Supported"
                Case "9"
                    result = "Bank declined transaction (Do not contact Bank)"
                Case "A"
                    result = "Transaction Aborted"
                Case "B"
                    result = "Transaction Declined - Contact the Bank"
                Case "C"
                    result = "Transaction Cancelled"
                Case "D"
                    result = "Deferred transaction has been received and is awaiting processing"
                Case "F"
                    result = "3-D Secure Authentication failed"
                Case "I"
                    result = "Card Security Code verification failed"
                Case "L"
                    result = "Shopping Transaction Locked (Please try the transaction again later)"
                Case "N"
                    result = "Cardholder is not enrolled in Authentication scheme"
                Case "P"
                    result = "Transaction has been received by the Payment Adaptor and is being processed"
                Case "R"
                    result = "Transaction was not processed - Reached limit of retry attempts allowed"
                Case "S"
                    result = "Duplicate SessionID"
                Case "T"
                    result = "Address Verification Failed"
                Case "U"
                    result = "Card Security Code Failed"
                Case "V"
                    result = "Address Verification and Card Security Code Failed"
                Case Else
                    result = "Unable to be determined"
            End Select

        End If

        Return result

    End Function

    '*********************************************************************************************************************************
    ' This method uses the AVS Result Code retrieved from the Digital Receipt
    ' and returns an appropriate description for the AVS Response Code
    '
    ' @param vAVSResultCode String containing the AVS Result code
    ' @return String containing the appropriate description
    '*********************************************************************************************************************************
    Private Function getAVSDescription(ByVal vAVSResultCode As String) As String

        ' Same fallback as the response codes: empty input returns "Unknown", any unmatched value
        ' returns "Unable to be determined".
        Dim result As String = "Unknown"

        ' check if a single digit response code
        If vAVSResultCode.Length > 0 Then

            ' "Unsupported" is tested before the Select because it is a whole word, not a
            ' single-letter code.
            If vAVSResultCode.Equals("Unsupported") Then
                result = "AVS not supported or there was no AVS data provided"
            Else

                Select Case vAVSResultCode
                    Case "X"
                        result = "Exact match - address and 9 digit ZIP/postal code"
                    Case "Y"
                        result = "Exact match - address and 5 digit ZIP/postal code"
                    Case "S"
                        result = "Service not supported or address not verified (international transaction)"
                    Case "G"
                        result = "Issuer does not participate in AVS (international transaction)"
                    Case "A"
                        result = "Address match only"
                    Case "W"
                        result = "9 digit ZIP/postal code matched, Address not Matched"
                    Case "Z"
                        result = "5 digit ZIP/postal code matched, Address not Matched"
                    Case "R"
                        result = "Issuer system is unavailable"
                    Case "U"
                        result = "Address unavailable or not verified"
                    Case "E"
                        result = "Address and ZIP/postal code not provided"
                    Case "N"
                        result = "Address and ZIP/postal code not matched"
                    Case "0"
                        result = "AVS not requested"
                    Case Else
                        result = "Unable to be determined"
                End Select


            End If


        End If

        Return result

    End Function

    '**********************************************************************************************************************************
    ' This method uses the CSC Result Code retrieved from the Digital Receipt
    ' and returns an appropriate description for the CSC Response Code
    '
    ' @param vCSCResultCode String containing the CSC Result code
    ' @return String containing the appropriate description
    '**********************************************************************************************************************************

    Private Function getCSCDescription(ByVal vCSCResultCode As String) As String

        ' Empty input returns "Unknown", and a missing code arrives as "Unknown", which falls to
        ' "Unable to be determined".
        Dim result As String = "Unknown"

        ' check if a single digit response code
        If vCSCResultCode.Length > 0 Then
            ' As with the AVS codes, the word "Unsupported" gets its own text before the
            ' single-letter codes are matched.
            If vCSCResultCode.Equals("Unsupported") Then


                result = "CSC not supported or there was no CSC data provided"
            Else

                Select Case vCSCResultCode

                    Case "M"
                        result = "Exact code match"
                    Case "S"
                        result = "Merchant has indicated that CSC is not present on the card (MOTO situation)"
                    Case "P"
                        result = "Code not processed"
                    Case "U"
                        result = "Card issuer is not registered and/or certified"
                    Case "N"
                        result = "Code invalid or not matched"
                    Case Else
                        result = "Unable to be determined"
                End Select

            End If

        End If

        Return result

    End Function


End Class
