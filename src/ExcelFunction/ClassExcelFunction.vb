Option Compare Text

Imports Microsoft.Office.Interop.Excel
Imports ExcelDna.Integration
Imports System.Net.Http
Imports System.ServiceModel
Imports System.DirectoryServices

Namespace ExcelFunction
''' <summary>
''' Static helpers behind an Excel-DNA add-in. GetConnection must run first, because it stores the
''' service URL, credentials, WCF auth string and REST token in Shared fields that later calls read.
''' Most query and password methods then choose a back end from substrings of serviceBaseUrl, tested
''' in one fixed order: SylaNiaService.svc uses the generated WCF client, /api uses HttpClient with
''' a Bearer token, and anything else uses the FendarenServices proxies. Import methods write the
''' returned DataTable cell by cell into a sheet of the active workbook. All state is Shared, so the
''' whole add-in shares one session.
''' </summary>
Public Class ClassExcelFunction
    ''' <summary>
    ''' Holds the status code that Authentication returns in the FendarenServices branch of
    ''' GetConnection. DomainAuthentication reuses the same field for its 0 or 1 flag. Being Shared,
    ''' the last caller's value is what remains.
    ''' </summary>
    Private Shared Result As Integer
    ''' <summary>
    ''' Excel objects taken from ExcelDnaUtil.Application by the import methods. They are Shared, so
    ''' each call overwrites what the previous call left, and the Finally blocks read objApp from
    ''' here to restore calculation.
    ''' </summary>
    Private Shared objApp As Microsoft.Office.Interop.Excel.Application
    Private Shared objBook As Microsoft.Office.Interop.Excel._Workbook
    Private Shared objBooks As Microsoft.Office.Interop.Excel.Workbooks
    Private Shared objSheets As Microsoft.Office.Interop.Excel.Sheets
    Public Shared LogonUser As SylaNia.RS_Setting.dsClSecurity._UserRow

    ''' <summary>
    ''' Set by GetConnection only on the SylaNiaService.svc path. It is then sent unchanged as the
    ''' Authorization header of every later WCF call, so the time that BuildAuthenticationString
    ''' embeds is the login time, not the time of the call.
    ''' </summary>
    Private Shared WebServiceAuthenticationString As String
    ''' <summary>
    ''' Copied from the last GetConnection call, even a failed one, and handed to each new WCF
    ''' client by ConfigureSylaNiaServiceClient.
    ''' </summary>
    Private Shared currentUserId As String
    Private Shared currentUserPassword As String
    ''' <summary>
    ''' Every routed call tests substrings of this URL. The default contains /api, so a method
    ''' called before GetConnection takes the REST path with an empty token.
    ''' </summary>
    Private Shared serviceBaseUrl As String = "https://localhost:44372/api"
    ''' <summary>
    ''' Bearer token from the REST login. It stays empty until Authenticate/login answers 200 and is
    ''' replaced by each later 200 login response.
    ''' </summary>
    Private Shared jwtToken As String = ""
    ' A statement that may change data: it does not start with SELECT or WITH, holds a second statement or names a writing command
    Private Const DataChangingStatement As String = "(?i)^(?!(SELECT|WITH)\b)|;\s*\S|\b(INSERT|UPDATE|DELETE|MERGE|TRUNCATE|DROP|ALTER|CREATE|EXEC|EXECUTE|GRANT|REVOKE|DENY|INTO)\b"

    Private Shared Function BuildAuthenticationString(User As String, Pass As String) As String
        ' One DateTime value feeds both the inner key and the outer timestamp, so both always
        ' describe the same minute. Reading the clock twice could cross a minute boundary between
        ' the two uses.
        Dim DT As DateTime = DateTime.Now
        ' Hour and Minute are appended without padding. At 09:05 the key text ends in GGG95, and
        ' 1:15 and 11:05 both end in GGG115, so those two times share an inner key.
        Dim strAuthenticationString As String = Encrypt(String.Format("{0}###{1}", User, Pass), True, String.Format("{0}GGG{1}{2}", "<FIRST_LAYER_KEY>", DT.Hour, DT.Minute))
        ' The outer plaintext is the timestamp (day, abbreviated month, four-digit year, 24-hour
        ' time) followed by @@@ and the Base64 inner ciphertext.
        Return Encrypt(String.Format("{0}@@@{1}", Format(DT, "d-MMM-yyyy HH:mm:ss"), strAuthenticationString), True, "<SECOND_LAYER_KEY>")
    End Function

    ''' <summary>
    ''' Encrypts UTF-8 text with TripleDES in ECB mode and PKCS7 padding and returns Base64. Because
    ''' ECB uses no IV, the same text and key always give the same output.
    ''' </summary>
    Private Shared Function Encrypt(toEncrypt As String, useHashing As Boolean, key As String) As String
        'Encode UTF8 String
        Dim KeyArray As Byte()
        Dim toEncryptArray As Byte() = System.Text.Encoding.UTF8.GetBytes(toEncrypt)

        If useHashing Then
            Dim hashmd5 As New System.Security.Cryptography.MD5CryptoServiceProvider
            ' MD5 yields 16 bytes, which is a valid two-key TripleDES length whatever the length
            ' of the key text.
            KeyArray = hashmd5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(key))
            hashmd5.Clear()
            hashmd5 = Nothing
        Else
            ' Without hashing, the raw UTF-8 bytes become the key, so the key text must encode to
            ' 16 or 24 bytes or the Key setter throws.
            KeyArray = System.Text.Encoding.UTF8.GetBytes(key)
        End If
        Dim tdes As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        tdes.Key = KeyArray
        tdes.Mode = System.Security.Cryptography.CipherMode.ECB
        ' PKCS7 always adds padding. An 11-byte input becomes 16 bytes, and an exactly 16-byte
        ' input becomes 24, because a full padding block is added.
        tdes.Padding = System.Security.Cryptography.PaddingMode.PKCS7
        Dim cTransform As System.Security.Cryptography.ICryptoTransform = tdes.CreateEncryptor
        Dim resultArray As Byte() = cTransform.TransformFinalBlock(toEncryptArray, 0, toEncryptArray.Length)
        tdes.Clear()
        tdes = Nothing
        ' Base64 grows the output by a third, rounded up to whole 4-character groups. For example,
        ' 16 cipher bytes become 24 characters.
        Return Convert.ToBase64String(resultArray, 0, resultArray.Length)
    End Function


    ''' <summary>
    ''' Logs in to whichever back end the URL selects and returns True on success. It first installs
    ''' a process-wide certificate callback that accepts a server certificate only when
    ''' SslPolicyErrors is None, and that callback affects every later HTTPS request in the process.
    ''' Each outcome shows a message box except a WCF rejection, which returns False silently.
    ''' Exceptions are shown and then rethrown, so the caller sees them too.
    ''' </summary>
    Public Shared Function GetConnection(v_sUName As String, v_sPassWord As String, v_sService As String, v_iTimeOut As Integer) As Boolean

        ' Define a callback method to verify server certificate
        Net.ServicePointManager.ServerCertificateValidationCallback =
            New System.Net.Security.RemoteCertificateValidationCallback(
                Function(sender, certificate, chain, sslPolicyErrors) sslPolicyErrors = System.Net.Security.SslPolicyErrors.None)

        If v_sService.EndsWith("/") Then
            v_sService = v_sService.Remove(v_sService.Length - 1)
        End If
        ' These fields are stored before any request is made. Even a failed login therefore leaves
        ' the new URL and credentials in place for every other method.
        serviceBaseUrl = v_sService
        currentUserId = v_sUName
        currentUserPassword = v_sPassWord
        Try

            ' String.Contains is an ordinal, case-sensitive test (Option Compare Text does not
            ' change it). A URL holding both markers goes to the WCF branch because that test
            ' comes first here and in every routed method.
            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                ' Built once at login and kept for the Authorization header of later WCF calls.
                WebServiceAuthenticationString = BuildAuthenticationString(v_sUName, v_sPassWord)
                Dim authenticated As Boolean = False
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        ' The request property is attached without an Authorization header. For
                        ' this call the auth string travels as the method argument instead.
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        authenticated = client.AuthenticateExcelUser(WebServiceAuthenticationString)
                    End Using
                End Using
                ' A WCF rejection returns False with no message box, unlike the other branches.
                If authenticated Then
                    MsgBox("Connect to Web Service Successfully", vbInformation, "Connected")
                    Return True
                Else
                    Return False
                End If
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    Dim loginData As LoginModel = New LoginModel()
                    loginData.Username = v_sUName
                    ' The flag is read from appSettings on every call. When it is on, only the
                    ' password is encrypted and the user name is sent as plain text.
                    If ApiCallUseEncrption() Then
                        loginData.Password = SecurityManager.RsaAesEncrypt(v_sPassWord)
                    Else
                        loginData.Password = v_sPassWord
                    End If
                    ' Login reuses the LoginModel that password change also sends, with the new
                    ' password left blank.
                    loginData.newPassword = ""
                    Dim res = client.PostAsJsonAsync("Authenticate/login", loginData)
                    ' Wait blocks the Excel thread until the response arrives. A network failure
                    ' surfaces as an AggregateException, which the outer Catch shows and rethrows.
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        Dim authenticateResponse As AuthenticateResponse = Newtonsoft.Json.JsonConvert.DeserializeObject(Of AuthenticateResponse)(response.Content.ReadAsStringAsync().Result)
                        ' The token is stored before StatusMessage is inspected, so a 200 reply
                        ' with a rejecting message still replaces the previous token.
                        jwtToken = authenticateResponse.JwtToken
                        ' A null or empty StatusMessage counts as success. Any other text must
                        ' equal Authorized, ignoring case.
                        If Not String.IsNullOrEmpty(authenticateResponse.StatusMessage) AndAlso Not authenticateResponse.StatusMessage.Equals("Authorized", StringComparison.OrdinalIgnoreCase) Then
                            MsgBox("Invalid Login : " + authenticateResponse.StatusMessage, vbInformation, "Error Login")
                            Return False
                        End If
                        MsgBox("Connect to Web Service Successfully", vbInformation, "Connected")
                        Return True
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return False
                    Else
                        ' For any status other than 200 or 401, the response body is read
                        ' synchronously and shown with the numeric code.
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return False
                    End If
                End Using
            Else

                'Service Wcf
                Dim strauthstring As String = ""
                ' Points the shared FendarenServices proxies at this address. DomainAuthentication
                ' and the fallback branches elsewhere use the same proxies.
                FendarenServices.BaseWebServiceAddress = v_sService
                FendarenServices.InitWebServiceAddress()
                ' This uses SecurityManager's builder, not the private BuildAuthenticationString
                ' of this class.
                strauthstring = SecurityManager.BuildAuthenticationString(v_sUName, v_sPassWord)
                Dim outMessage As String = ""
                Result = FendarenServices.SecurityService.Authentication(strauthstring, "Excel Login", Environment.MachineName, outMessage, "DEBUG")
                ' Codes 0, 2, 3, 4, 6 and 7 are treated as failures with their own messages. Any
                ' other value, such as 1 or 5, falls to Case Else and counts as a successful
                ' login.
                Select Case Result
                    Case 6
                        MsgBox("Error during connecting" & vbCrLf & outMessage, vbInformation, "Connection Error")
                        Return False
                    Case 3
                        MsgBox("User Inactive", vbInformation, "Connection Error")
                        Return False
                    Case 2
                        MsgBox("User Locked", vbInformation, "Connection Error")
                        Return False
                    Case 0
                        MsgBox("It's either UserName or Password not match", vbInformation, "Connection Error")
                        Return False
                    Case 4
                        MsgBox("User Name invalid", vbInformation, "Connection Error")
                        Return False
                    Case 7
                        MsgBox("Lock Not Active", vbInformation, "Connection Error")
                        Return False
                    Case Else
                        MsgBox("Connected", vbInformation, "Connect Successfully")
                        ' Credentials are handed to the proxies only on success, so a failed login
                        ' leaves any earlier proxy credentials in place.
                        FendarenServices.SetServicesUserPass(v_sUName, v_sPassWord)
                        Return True

                End Select
            End If


        Catch ex As Exception

            MsgBox("GetConnection: " & ex.Message, vbCritical, "Error")
            ' Rethrow keeps the original stack trace after the message box.
            Throw
        End Try

    End Function


    ''' <summary>
    ''' Signs in the current Windows account through Active Directory. It reads the domain and role
    ''' source from the security service, searches the directory for the account, asks the service
    ''' to validate each match, and, when the role source is DOMAIN GROUP, replaces the user's roles
    ''' with the group names from memberOf. It returns "1;name" when the settings service knows the
    ''' user and "0;name" otherwise. Any exception is returned as its bare message text instead, so
    ''' callers must tell success from failure by this format.
    ''' </summary>
    Public Shared Function DomainAuthentication(v_sService As String, v_iTimeOut As Integer) As String

        DomainAuthentication = ""
        Dim strDomain, strSourceOfRole As String
        Dim objADEntry As DirectoryServices.DirectoryEntry
        Dim objADSearcher As DirectoryServices.DirectorySearcher
        Dim usrUserId As String

        Try

            ' Must run before the SecurityService calls below, which depend on the configured
            ' address.
            FendarenServices.BaseWebServiceAddress = v_sService
            FendarenServices.InitWebServiceAddress()

            Dim storedPropertiesAll() As String = New String(10) {}
            Dim searchResult As DirectoryServices.SearchResult, searchResults As DirectoryServices.SearchResultCollection


            strDomain = FendarenServices.SecurityService.GetDomain.ToUpper
            strSourceOfRole = FendarenServices.SecurityService.GetRoleSource.ToUpper

            strDomain = "LDAP://" + strDomain

            objADEntry = New DirectoryServices.DirectoryEntry(strDomain)
            objADEntry = New DirectoryServices.DirectoryEntry(strDomain)

            objADSearcher = New DirectoryServices.DirectorySearcher(objADEntry)
            usrUserId = Environment.UserName
            ' The Windows login name is placed in the filter as it is. A name containing LDAP
            ' filter characters such as ( or * changes the search.
            objADSearcher.Filter = "(SAMAccountName=" & usrUserId & ")"


            ' FindAll returns every matching entry, and each one is validated and given roles in
            ' turn. With no match, the loop does nothing and processing continues with the service
            ' login.
            searchResults = objADSearcher.FindAll
            For Each searchResult In searchResults
                'Check the User Is Valid or Not


                If FendarenServices.SecurityService.ValidateOnePortfolioUser(usrUserId, GetProperty(searchResult, "mail"), GetProperty(searchResult, "givenName"), GetProperty(searchResult, "sn")) Then
                    'Valid, Check the source of the role and update the information
                    If strSourceOfRole.ToUpper = "DOMAIN GROUP" Then


                        'Clear Existing Role
                        FendarenServices.SecurityService.DelUserRoleByUserID(usrUserId)

                        Dim idxCheck As Object, endIdx As Object, groupString As String

                        ' Existing roles were deleted just before, so after this loop the user
                        ' holds exactly the groups found in memberOf.
                        For ctr As Integer = 0 To searchResult.Properties.Item("memberOf").Count - 1
                            ' For "CN=Administrators,CN=BUILTIN,DC=domain,DC=com", the "=" is
                            ' found at index 2 and the "," at index 17. Substring(3, 14) then
                            ' gives "Administrators". Searching from index 1 skips position 0.
                            groupString = searchResult.Properties.Item("memberOf").Item(ctr)

                            'Get the groupName from the groupString "CN=Administrators,CN=BUILTIN,DC=domain,DC=com"
                            idxCheck = groupString.IndexOf("=", 1)
                            endIdx = groupString.IndexOf(",", 1)

                            ' Only the "=" position is checked. A value with "=" but no comma
                            ' gives endIdx -1 and a negative Substring length, which throws; the
                            ' outer Catch turns that into the returned message.
                            If idxCheck <> -1 Then
                                'Role Exist

                                FendarenServices.SecurityService.UpdateUserRole(usrUserId, groupString.Substring(idxCheck + 1, endIdx - idxCheck - 1))
                            End If
                        Next
                    End If
                End If
            Next

            'Set Service Login Information
            FendarenServices.SetServicesUserPass(usrUserId, usrUserId)

            'Get User Information and Check User InActive
            Dim dsUser As New RS_Setting.dsClSecurity._UserDataTable

            Result = 0
            ' Result is overwritten with 0 or 1 here, so the code from any earlier GetConnection
            ' call is lost.
            If FendarenServices.SettingService.Get_UserByUserID(usrUserId).Count > 0 Then
                Result = 1
            End If

            ' For example, "1;jdoe" when the settings service returns at least one user row for
            ' jdoe.
            Return Result & ";" & Environment.UserName

        Catch ex As Exception
            ' Returning the message instead of throwing means an error reaches the caller only as
            ' text without the "flag;name" shape.
            Return ex.Message

        End Try

    End Function

    ''' <summary>
    ''' Returns the fixed text Done and touches no state or service.
    ''' </summary>
    Public Shared Function Gettesting() As String
        Gettesting = "Done"
    End Function

    ''' <summary>
    ''' Returns the first value of a directory attribute, or an empty string when the entry lacks
    ''' it. For a multi-valued attribute such as several mail addresses, only the first is used.
    ''' </summary>
    Private Shared Function GetProperty(searchResult As SearchResult, PropertyName As String) As String
        Try
            If searchResult.Properties.Contains(PropertyName) Then
                Return searchResult.Properties.Item(PropertyName)(0).ToString()
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw
        End Try

    End Function


    ''' <summary>
    ''' Returns the largest value of a date column that meets a comparison with dtSelDate. If no row
    ''' comes back or the maximum is NULL, it returns dtSelDate itself. It returns Nothing, which
    ''' for Date is 1/1/0001, when the query is blocked or the REST call fails.
    ''' </summary>
    Public Shared Function GetMaxDate(ByVal dtSelDate As Date, ByVal sFieldName As String, ByVal sTableName As String, ByVal sCriteria As String) As Date
        Dim dsDate As New DataSet
        Dim strSQL As String
        ' sCriteria is placed directly after the field name with no space, so it carries the
        ' operator. With sFieldName TradeDate and sCriteria "<=" on 5 March 2024, the text reads
        ' "Where TradeDate<='05-Mar-24'". The date uses InvariantCulture and a two-digit year.
        strSQL = "Select MAX(" & sFieldName & ") from " & sTableName & " Where " & sFieldName & sCriteria & "'" & dtSelDate.ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture) & "'"
        ' The pattern is matched case-insensitively. "SELECT a FROM t; " passes because only
        ' whitespace follows the semicolon, while "...; SELECT b" is blocked. Column names such as
        ' Created or update_date pass because \b needs a non-word character after the keyword.
        If System.Text.RegularExpressions.Regex.IsMatch(strSQL, DataChangingStatement) Then
            MsgBox("Only Download is allowed", vbCritical, "Action not allowed")
            Return Nothing
        End If

        dsDate.Tables.Clear()


        If serviceBaseUrl.Contains("SylaNiaService.svc") Then
            Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                ConfigureSylaNiaServiceClient(client)
                Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                    Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                    ' This reuses the string built at login time. It is not rebuilt per call.
                    httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                    OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                    dsDate = client.RunQuery(strSQL)
                End Using
            End Using
        ElseIf serviceBaseUrl.Contains("/api") Then
            Using client As HttpClient = New HttpClient()
                client.BaseAddress = New Uri(serviceBaseUrl & "/")
                ' The token comes from the last REST login. An expired or empty token produces the
                ' 401 branch below.
                client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                Dim requestContent As String = strSQL
                If ApiCallUseEncrption() Then
                    requestContent = SecurityManager.RsaAesEncrypt(strSQL)
                End If
                ' The SQL, or its encrypted form, is posted as a JSON string body, so it arrives
                ' quoted and escaped.
                Dim res = client.PostAsJsonAsync("SylaNia/RunGetQuery", requestContent)
                res.Wait()
                Dim response = res.Result
                If response.StatusCode = System.Net.HttpStatusCode.OK Then
                    dsDate = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataSet)(response.Content.ReadAsStringAsync().Result)
                    ' Tables(0) assumes the response holds at least one table. An empty DataSet
                    ' throws here.
                    If dsDate.Tables(0).Rows.Count = 1 Then
                        Dim blankResult As Boolean = True
                        For m As Integer = 0 To dsDate.Tables(0).Columns.Count - 1
                            ' A single row whose every column is DBNull is treated as "no data",
                            ' as with MAX over no rows. Delete on a row still in the Added state
                            ' removes it from Rows, so Count drops to 0. The WCF and
                            ' FendarenServices branches skip this step and rely on the IsDBNull
                            ' check further down.
                            If Not dsDate.Tables(0).Rows(0)(m) Is DBNull.Value Then
                                blankResult = False
                                Exit For
                            End If
                        Next
                        If blankResult Then
                            dsDate.Tables(0).Rows(0).Delete()
                        End If
                    End If
                ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                    MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                    Return Nothing
                Else
                    MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                    Return Nothing
                End If
            End Using
        Else
            dsDate = FendarenServices.CommonService.RunQuery(strSQL)
        End If


        ' Either an empty table or a NULL first cell falls back to dtSelDate. Any other first cell
        ' is converted implicitly to Date.
        If dsDate.Tables(0).Rows.Count > 0 Then
            If IsDBNull(dsDate.Tables(0).Rows(0).Item(0)) Then
                GetMaxDate = dtSelDate
            Else
                GetMaxDate = dsDate.Tables(0).Rows(0).Item(0)
            End If
        Else
            GetMaxDate = dtSelDate
        End If


    End Function


    ''' <summary>
    ''' Returns the last date of each month that meets the criterion, as a string of quoted dates
    ''' joined by ", ". It returns "" when no rows match and Nothing when the query is blocked or
    ''' the REST call fails. Calculation is switched to manual before the query, and Finally always
    ''' sets it to Automatic, whatever the mode was before.
    ''' </summary>
    Public Shared Function GetMonthMaxDate(ByVal v_dtDate As Date, ByVal v_sTable As String, ByVal v_sDateCol As String,
                                 ByVal v_sCriteria As String, Optional ByVal v_sQuery As String = "") As String

        Dim dsDate As New DataSet

        objApp = ExcelDnaUtil.Application
        objApp.Calculation = XlCalculation.xlCalculationManual
        Try

            GetMonthMaxDate = ""
            ' v_sQuery is inserted before Group By, so it must begin with a connector such as
            ' "And". For example, criteria "<=" and query "And Fund='A'" give "... Where D <=
            ' '05-Mar-2024' And Fund='A' Group By Month(D),Year(D)". Grouping by month and year
            ' yields one maximum per calendar month.
            Dim strSQL As String = "Select Max(" & v_sDateCol & ") As " & v_sDateCol & " From " & v_sTable &
                               " Where " & v_sDateCol & " " & v_sCriteria & " '" & v_dtDate.ToString("dd-MMM-yyyy", Globalization.CultureInfo.InvariantCulture) & "' " &
                               v_sQuery &
                               " Group By Month(" & v_sDateCol & "),Year(" & v_sDateCol & ") "
            ' The whole built text is checked, so a blocked keyword inside v_sQuery or v_sCriteria
            ' also stops the call.
            If System.Text.RegularExpressions.Regex.IsMatch(strSQL, DataChangingStatement) Then
                MsgBox("Only Download is allowed", vbCritical, "Action not allowed")
                Return Nothing
            End If
            dsDate.Tables.Clear()
            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        dsDate = client.RunQuery(strSQL)
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim requestContent As String = strSQL
                    If ApiCallUseEncrption() Then
                        requestContent = SecurityManager.RsaAesEncrypt(strSQL)
                    End If
                    Dim res = client.PostAsJsonAsync("SylaNia/RunGetQuery", requestContent)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        dsDate = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataSet)(response.Content.ReadAsStringAsync().Result)
                        If dsDate.Tables(0).Rows.Count = 1 Then
                            Dim blankResult As Boolean = True
                            For m As Integer = 0 To dsDate.Tables(0).Columns.Count - 1
                                If Not dsDate.Tables(0).Rows(0)(m) Is DBNull.Value Then
                                    blankResult = False
                                    Exit For
                                End If
                            Next
                            If blankResult Then
                                dsDate.Tables(0).Rows(0).Delete()
                            End If
                        End If
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return Nothing
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return Nothing
                    End If
                End Using
            Else
                dsDate = FendarenServices.CommonService.RunQuery(strSQL)
            End If
            ' No ORDER BY is sent, so the dates appear in whatever order the server returns the
            ' groups.
            If dsDate.Tables(0).Rows.Count > 0 Then
                For ictr = 0 To dsDate.Tables(0).Rows.Count - 1
                    If GetMonthMaxDate <> "" Then
                        GetMonthMaxDate = GetMonthMaxDate & ", "
                    End If
                    ' The first pass gives "'31-Jan-2024' " and the second gives "'31-Jan-2024' ,
                    ' '29-Feb-2024' ". VB Format follows the current culture for month names,
                    ' unlike the InvariantCulture date in the query text.
                    GetMonthMaxDate = String.Format("{0}'{1}' ", GetMonthMaxDate, Format(dsDate.Tables(0).Rows(ictr).Item(0), "dd-MMM-yyyy"))
                Next
            End If
        Finally
            objApp.Calculation = XlCalculation.xlCalculationAutomatic
        End Try

    End Function

    ''' <summary>
    ''' Returns the fixed text 1@1.
    ''' </summary>
    Private Shared Function GetCurrentVersion() As String

        Try
            Return "1@1"
        Catch ex As Exception
            Return ""
        End Try

    End Function


    ''' <summary>
    ''' Runs a read-only query and writes the first result table into the named sheet of the active
    ''' workbook, starting at v_iRow and v_iCol. It returns the number of data rows, not counting
    ''' the header. For example, at row 3, column 2, with a header, 2 columns and 4 rows, names go
    ''' to B3:C3, data to B4:C7, and it returns 4. Errors with a message are shown and rethrown; the
    ''' Finally restores Automatic calculation.
    ''' </summary>
    Public Shared Function GeneralImport(ByVal v_sSQL As String, ByVal v_sSheet As String, ByVal v_iRow As Integer, ByVal v_iCol As Integer, ByVal v_bHeader As Boolean) As Integer
        Dim dsResults As New DataSet
        Try
            objApp = ExcelDnaUtil.Application
            objApp.Calculation = XlCalculation.xlCalculationManual
            objBook = objApp.ActiveWorkbook()
            objSheets = objBook.Worksheets
            ' Looking up a sheet name that does not exist throws from the Sheets indexer before
            ' any query is sent.
            Dim objsheet As _Worksheet = objSheets(v_sSheet)

            ' Trimming matters because the pattern anchors SELECT and WITH at position 0. "
            ' SELECT ..." would otherwise be blocked.
            v_sSQL = v_sSQL.Trim
            If System.Text.RegularExpressions.Regex.IsMatch(v_sSQL, DataChangingStatement) Then
                MsgBox("Only Download is allowed", vbCritical, "Action not allowed")
                Return 0
            End If

            dsResults.Tables.Clear()

            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        dsResults = client.RunQuery(v_sSQL)
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim requestContent As String = v_sSQL
                    If ApiCallUseEncrption() Then
                        requestContent = SecurityManager.RsaAesEncrypt(v_sSQL)
                    End If
                    Dim res = client.PostAsJsonAsync("SylaNia/RunGetQuery", requestContent)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        dsResults = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataSet)(response.Content.ReadAsStringAsync().Result)
                        If dsResults.Tables(0).Rows.Count = 1 Then
                            Dim blankResult As Boolean = True
                            For m As Integer = 0 To dsResults.Tables(0).Columns.Count - 1
                                If Not dsResults.Tables(0).Rows(0)(m) Is DBNull.Value Then
                                    blankResult = False
                                    Exit For
                                End If
                            Next
                            If blankResult Then
                                dsResults.Tables(0).Rows(0).Delete()
                            End If
                        End If
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return 0
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return 0
                    End If
                End Using
            Else
                dsResults = FendarenServices.CommonService.RunQuery(v_sSQL)
            End If

            ' Excel cells are 1-based, so zero or negative positions are clamped to the first row
            ' or column.
            If v_iRow <= 0 Then v_iRow = 1
            If v_iCol <= 0 Then v_iCol = 1


            If v_bHeader = True Then
                For i = 0 To dsResults.Tables(0).Columns.Count - 1
                    objsheet.Cells(v_iRow, i + v_iCol) = dsResults.Tables(0).Columns(i).ColumnName
                Next
                ' The data starts one row lower when a header was written.
                v_iRow = v_iRow + 1
            End If

            For i = 0 To dsResults.Tables(0).Rows.Count - 1
                For j = 0 To dsResults.Tables(0).Columns.Count - 1
                    ' Each cell is a separate interop call, so large results take time in
                    ' proportion to rows times columns.
                    objsheet.Cells(i + v_iRow, j + v_iCol) = dsResults.Tables(0).Rows(i).Item(j)
                Next
            Next
            Return dsResults.Tables(0).Rows.Count

        Catch ex As Exception
            If ex.Message <> "" Then
                MsgBox("GeneralImport:" & ex.Message, vbCritical, "Error")
                Throw
            End If
            Return 0

        Finally
            objApp.Calculation = XlCalculation.xlCalculationAutomatic
        End Try

    End Function

    ''' <summary>
    ''' Same sheet layout and return value as GeneralImport, but the rows come from the typed result
    ''' of RadarReportService.PortfolioTrnDetails. That call always uses the FendarenServices proxy,
    ''' whatever serviceBaseUrl selects, and no SQL text exists to be checked.
    ''' </summary>
    Public Shared Function PortfolioTranDetailsImport(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_sSheet As String, ByVal v_iRow As Integer,
                                     ByVal v_iCol As Integer, ByVal v_bHeader As Boolean) As Integer
        Dim dsResults As New DsProBndBo.sp_RPTMSTTRNDetailsDataTable
        Try
            objApp = ExcelDnaUtil.Application
            objApp.Calculation = XlCalculation.xlCalculationManual
            objBook = objApp.ActiveWorkbook()
            objSheets = objBook.Worksheets
            Dim objsheet As _Worksheet = objSheets(v_sSheet)

            dsResults = FendarenServices.RadarReportService.PortfolioTrnDetails(v_dtValDate, v_sFundGrp, v_sProductType)
            If v_iRow <= 0 Then v_iRow = 1
            If v_iCol <= 0 Then v_iCol = 1


            If v_bHeader = True Then
                For i = 0 To dsResults.Columns.Count - 1
                    objsheet.Cells(v_iRow, i + v_iCol) = dsResults.Columns(i).ColumnName
                Next
                v_iRow = v_iRow + 1
            End If

            For i = 0 To dsResults.Rows.Count - 1
                For j = 0 To dsResults.Columns.Count - 1
                    objsheet.Cells(i + v_iRow, j + v_iCol) = dsResults.Rows(i).Item(j)
                Next
            Next
            Return dsResults.Rows.Count

        Catch ex As Exception
            If ex.Message <> "" Then
                MsgBox("PortfolioTranDetailsImport: " & ex.Message, vbCritical, "Error")
                Throw
            End If
            Return 0

        Finally
            objApp.Calculation = XlCalculation.xlCalculationAutomatic
        End Try

    End Function

    ''' <summary>
    ''' Runs the query only to read its column names and writes them across one row from v_iRow and
    ''' v_iCol. No data rows are written. Exceptions with an empty message are swallowed rather than
    ''' rethrown.
    ''' </summary>
    Public Shared Sub ImportHeaderOnly(ByVal v_sSQL As String, ByVal v_sSheet As String, ByVal v_iRow As Integer, ByVal v_iCol As Integer)
        Dim dsResults As New DataSet
        Try
            objApp = ExcelDnaUtil.Application
            objApp.Calculation = XlCalculation.xlCalculationManual
            objBook = objApp.ActiveWorkbook()
            objSheets = objBook.Worksheets
            Dim objsheet As _Worksheet = objSheets(v_sSheet)

            v_sSQL = v_sSQL.Trim
            If System.Text.RegularExpressions.Regex.IsMatch(v_sSQL, DataChangingStatement) Then
                MsgBox("Only Download is allowed", vbCritical, "Action not allowed")
                Exit Sub
            End If

            dsResults.Tables.Clear()


            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        dsResults = client.RunQuery(v_sSQL)
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim requestContent As String = v_sSQL
                    If ApiCallUseEncrption() Then
                        requestContent = SecurityManager.RsaAesEncrypt(v_sSQL)
                    End If
                    Dim res = client.PostAsJsonAsync("SylaNia/RunGetQuery", requestContent)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        dsResults = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataSet)(response.Content.ReadAsStringAsync().Result)
                        If dsResults.Tables(0).Rows.Count = 1 Then
                            Dim blankResult As Boolean = True
                            For m As Integer = 0 To dsResults.Tables(0).Columns.Count - 1
                                If Not dsResults.Tables(0).Rows(0)(m) Is DBNull.Value Then
                                    blankResult = False
                                    Exit For
                                End If
                            Next
                            If blankResult Then
                                dsResults.Tables(0).Rows(0).Delete()
                            End If
                        End If
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Exit Sub
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Exit Sub
                    End If
                End Using
            Else
                dsResults = FendarenServices.CommonService.RunQuery(v_sSQL)
            End If
            If v_iRow <= 0 Then v_iRow = 1
            If v_iCol <= 0 Then v_iCol = 1


            ' Column names are present even when the table has no rows, so a query with a false
            ' WHERE clause still yields the header.
            For i = 0 To dsResults.Tables(0).Columns.Count - 1
                objsheet.Cells(v_iRow, i + v_iCol) = dsResults.Tables(0).Columns(i).ColumnName
            Next

            objApp.Calculation = XlCalculation.xlCalculationAutomatic
        Catch ex As Exception
            If ex.Message <> "" Then
                MsgBox("ImportHeaderOnly:" & ex.Message, vbCritical, "Error")
                Throw
            End If
        Finally
            objApp.Calculation = XlCalculation.xlCalculationAutomatic
        End Try

    End Sub

    ''' <summary>
    ''' Sends one statement through the selected back end and reports only whether it went through.
    ''' Unlike the import methods, it applies no DataChangingStatement check and returns no rows to
    ''' the caller. Any exception is shown and turned into False instead of being rethrown.
    ''' </summary>
    Public Shared Function RunQuery(v_sSQL As String) As Boolean

        Try

            Dim dsResults As New DataSet
            dsResults.Tables.Clear()


            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        client.RunQuery(v_sSQL)
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim requestContent As String = v_sSQL
                    If ApiCallUseEncrption() Then
                        requestContent = SecurityManager.RsaAesEncrypt(v_sSQL)
                    End If
                    Dim res = client.PostAsJsonAsync("SylaNia/RunGetQuery", requestContent)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        dsResults = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataSet)(response.Content.ReadAsStringAsync().Result)
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return False
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return False
                    End If
                End Using
            Else
                FendarenServices.CommonService.RunQuery(v_sSQL)
            End If

            Return True

        Catch ex As Exception

            MsgBox("Runquery: " & ex.Message + ", ", vbCritical, "Error")
            Return False

        End Try

    End Function
    ''' <summary>
    ''' Sends each statement in order through RunQuery. A failing statement shows its message and
    ''' the loop moves on to the next, and the caller receives no result. A Nothing array throws
    ''' when the loop starts.
    ''' </summary>
    Public Shared Sub RunQueryStringArray(ByVal v_sSQL As String())

        Dim dsResults As New DataSet
        For Each strSQL As String In v_sSQL
            RunQuery(strSQL)
        Next
    End Sub

    ''' <summary>
    ''' Returns the single cell of a one-row, one-column query as text. Zero rows, or a DBNull cell,
    ''' gives "". More than one row or more than one column throws, and the Catch shows and rethrows
    ''' the error.
    ''' </summary>
    Public Shared Function GetSingleValuefromDB(ByVal v_sSQL As String) As String
        Dim dsResults As New DataSet
        Try

            objApp = ExcelDnaUtil.Application
            objBook = objApp.ActiveWorkbook()
            objSheets = objBook.Worksheets

            v_sSQL = v_sSQL.Trim
            If System.Text.RegularExpressions.Regex.IsMatch(v_sSQL, DataChangingStatement) Then
                MsgBox("Only Download is allowed", vbCritical, "Action not allowed")
                Return ""
            End If

            dsResults.Tables.Clear()

            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        dsResults = client.RunQuery(v_sSQL)
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim requestContent As String = v_sSQL
                    If ApiCallUseEncrption() Then
                        requestContent = SecurityManager.RsaAesEncrypt(v_sSQL)
                    End If
                    Dim res = client.PostAsJsonAsync("SylaNia/RunGetQuery", requestContent)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        dsResults = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataSet)(response.Content.ReadAsStringAsync().Result)
                        If dsResults.Tables(0).Rows.Count = 1 Then
                            Dim blankResult As Boolean = True
                            For m As Integer = 0 To dsResults.Tables(0).Columns.Count - 1
                                If Not dsResults.Tables(0).Rows(0)(m) Is DBNull.Value Then
                                    blankResult = False
                                    Exit For
                                End If
                            Next
                            If blankResult Then
                                dsResults.Tables(0).Rows(0).Delete()
                            End If
                        End If
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return ""
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return ""
                    End If
                End Using
            Else
                dsResults = FendarenServices.CommonService.RunQuery(v_sSQL)
            End If

            ' Rows are tested before columns, so a result that is both too tall and too wide
            ' reports the row message.
            If dsResults.Tables(0).Rows.Count > 1 Then
                Throw New Exception("Function cannot return more than one row data")
            End If

            If dsResults.Tables(0).Columns.Count > 1 Then
                Throw New Exception("Function cannot return more than one column data")
            End If

            If dsResults.Tables(0).Rows.Count > 0 Then
                Return dsResults.Tables(0).Rows(0).Item(0).ToString
            End If

            Return ""

        Catch ex As Exception
            If ex.Message <> "" Then
                MsgBox("GetSingleValuefromDB:" & ex.Message, vbCritical, "Error")
                Throw
            End If
            Return ""
        End Try
    End Function

    'Generate from the worksheet
    Public Shared Sub ImportTest()
        ' Fills the sheet named Import from A1 with the two columns of a fixed query, with no
        ' header row. The query always goes through the FendarenServices proxy, whatever
        ' serviceBaseUrl selects.
        Try

            objApp = ExcelDnaUtil.Application
            If objApp IsNot Nothing Then
                objBook = objApp.ActiveWorkbook()
            End If

            objSheets = objBook.Worksheets
            If objSheets("Import") Is Nothing Then
                Throw New Exception("Import sheet cannot be found")
            End If
            Dim objsheet As _Worksheet = objSheets("Import")

            'Call DB to get information
            Dim dsResults As New DataSet
            dsResults = FendarenServices.CommonService.RunQuery("SELECT qFundCode, FundName  FROM aaAAAFundSdf")


            For iRow = 1 To dsResults.Tables(0).Rows.Count
                For iCol = 1 To dsResults.Tables(0).Columns.Count
                    ' The loops run from 1 for the cells and subtract 1 for the zero-based row and
                    ' column. ToString writes every value as text, and DBNull becomes an empty
                    ' cell.
                    objsheet.Cells(iRow, iCol) = (dsResults.Tables(0).Rows(iRow - 1)(iCol - 1)).ToString
                Next
            Next

        Catch ex As Exception
            If ex.Message <> "" Then
                MsgBox(ex.Message, vbCritical, "Error")
                Throw
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Reads an appSettings value by key and turns a missing or empty entry into "". Callers such
    ''' as ApiCallUseEncrption rely on never getting Nothing.
    ''' </summary>
    Public Shared Function GetDataFromConfig(ByVal configKey As String) As String

        Dim str As String = System.Configuration.ConfigurationManager.AppSettings(configKey)

        If String.IsNullOrEmpty(str) Then
            Return ""
        Else
            Return str

        End If

    End Function


    ''' <summary>
    ''' Changes a user's password through the selected back end. The WCF branch returns the
    ''' service's answer with no message. The REST branch returns False by falling through to the
    ''' end when the server answers 200 with false. The FendarenServices branch checks the old
    ''' password, validates the new one with ValidatePassword, then saves a history row and the
    ''' updated user row. Outer exceptions are shown and rethrown.
    ''' </summary>
    Public Shared Function User_ChangePassword(ByVal UserId As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean
        Try
            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty
                        Return client.User_ChangePassword(UserId, oldPassword, newPassword)
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim loginData As LoginModel = New LoginModel()
                    loginData.Username = UserId
                    If ApiCallUseEncrption() Then
                        loginData.Password = SecurityManager.RsaAesEncrypt(oldPassword)
                        loginData.newPassword = SecurityManager.RsaAesEncrypt(newPassword)
                    Else
                        loginData.Password = oldPassword
                        loginData.newPassword = newPassword
                    End If
                    Dim res = client.PostAsJsonAsync("Authenticate/User_ChangePassword", loginData)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        If Newtonsoft.Json.JsonConvert.DeserializeObject(Of Boolean)(response.Content.ReadAsStringAsync().Result) Then
                            MsgBox("Password successfully changed.", vbInformation, "Information")
                            Return True
                        Else
                            MsgBox("Password changed failed. Please verify your password and try again", vbInformation, "Information")
                        End If
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return False
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return False
                    End If
                End Using
            Else

                Dim dsUser As RS_Setting.dsClSecurity._UserDataTable
                dsUser = FendarenServices.SettingService.Get_UserByUserID(UserId)
                ' An unknown user makes Item(0) throw into the outer Catch. Under Option Compare
                ' Text, this = comparison of the two encrypted strings ignores letter case.
                If FendarenServices.SettingService.EncryptString(oldPassword, UserId) = dsUser.Item(0).Password Then

                    ' ValidatePassword returns the word Success or a message, and any other text
                    ' is shown as the reason for refusal.
                    Dim strValidation As String = ValidatePassword(UserId, newPassword)
                    If strValidation = "Success" Then

                        'Set New Password
                        dsUser.Item(0).Password = FendarenServices.SettingService.EncryptString(newPassword, UserId)
                        dsUser.Item(0).Reset = False
                        dsUser.Item(0).LastPasswordChange = FendarenServices.UtilityService.g_dtSysNow

                        'Update New Password History
                        Dim dsUserPasswordHst As New RS_Setting.dsClSecurity._UserPasswordHstDataTable
                        Dim drUserPasswordHst As RS_Setting.dsClSecurity._UserPasswordHstRow
                        drUserPasswordHst = dsUserPasswordHst.New_UserPasswordHstRow
                        drUserPasswordHst.U_ID = UserId
                        ' The history stores the same encrypted form as the user row, which is
                        ' what the history check in ValidatePassword compares against.
                        drUserPasswordHst.Password = FendarenServices.SettingService.EncryptString(newPassword, UserId)
                        drUserPasswordHst.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                        dsUserPasswordHst.Rows.Add(drUserPasswordHst)

                        Try
                            ' The history row is saved before the user row. If Update_User then
                            ' throws, the history entry already exists while the old password
                            ' stays in effect, and the method returns False without rethrowing.
                            FendarenServices.SettingService.Update_UserPasswordHst(dsUserPasswordHst)
                            FendarenServices.SettingService.Update_User(dsUser)
                            MsgBox("Password successfully changed.", vbInformation, "Information")
                        Catch ex As Exception
                            MsgBox(ex.Message, vbCritical, "Error")
                            Return False
                        End Try

                        Return True
                    Else
                        MsgBox(strValidation, vbCritical, "Error")
                        Return False
                    End If
                Else
                    MsgBox("Invalid current password", vbCritical, "Error")
                    Return False
                End If
            End If

        Catch ex As Exception
            MsgBox("User_ChangePassword=" & UserId & ", ErrorMessage=" & ex.Message, vbCritical, "Error")
            Throw
        End Try

    End Function


    ''' <summary>
    ''' Issues a temporary password through the selected back end. The WCF branch succeeds when the
    ''' service returns a non-empty password. The REST branch succeeds on any 200 reply. The
    ''' FendarenServices branch generates the password locally, stores it encrypted with Reset set,
    ''' and mails it in plain text.
    ''' </summary>
    Public Shared Function User_ResetPassword(ByVal UserId As String) As Boolean

        Try
            If serviceBaseUrl.Contains("SylaNiaService.svc") Then
                Using client = New SylaNia.SylaNiaService.SylaNiaServiceClient(GetHttpBinding(serviceBaseUrl), New System.ServiceModel.EndpointAddress(New Uri(serviceBaseUrl)))
                    ConfigureSylaNiaServiceClient(client)
                    Using scope = New System.ServiceModel.OperationContextScope(client.InnerChannel)
                        Dim httpRequestProperty = New System.ServiceModel.Channels.HttpRequestMessageProperty()
                        httpRequestProperty.Headers(System.Net.HttpRequestHeader.Authorization) = WebServiceAuthenticationString
                        OperationContext.Current.OutgoingMessageProperties(System.ServiceModel.Channels.HttpRequestMessageProperty.Name) = httpRequestProperty

                        Dim v_tempPassword As String = client.User_ResetPassword(UserId)
                        If Not String.IsNullOrEmpty(v_tempPassword) Then
                            MsgBox("Temporary password generated successfully. " & vbCrLf & "Please check your email for the new password", vbInformation)
                            Return True
                        Else
                            MsgBox("Temporary password failed generate. Please contact administrator.", vbInformation)
                            Return False
                        End If
                    End Using
                End Using
            ElseIf serviceBaseUrl.Contains("/api") Then
                Using client As HttpClient = New HttpClient()
                    client.BaseAddress = New Uri(serviceBaseUrl & "/")
                    client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", jwtToken)
                    Dim res = client.PostAsJsonAsync("Authenticate/User_ResetPassword", UserId)
                    res.Wait()
                    Dim response = res.Result
                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                        Dim v_tempPassword As String = Newtonsoft.Json.JsonConvert.DeserializeObject(Of String)(response.Content.ReadAsStringAsync().Result)
                        MsgBox("Temporary password generated successfully. " & vbCrLf & "Please check your email for the new password", vbInformation)
                        Return True
                    ElseIf response.StatusCode = System.Net.HttpStatusCode.Unauthorized Then
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ",  Unauthorized. Session Expired. Please connect/login again")
                        Return False
                    Else
                        MsgBox("Error connect to web API : " & CInt(response.StatusCode) & ", Message=" & response.Content.ReadAsStringAsync.Result, vbCritical, "Fail to connect")
                        Return False
                    End If
                End Using
            Else
                ' Length comes from the PasswordMinLength company setting, and the characters are
                ' ASCII letters and digits only.
                Dim v_strPassword As String = GeneratePassword()
                Dim dsUser As RS_Setting.dsClSecurity._UserDataTable
                dsUser = FendarenServices.SettingService.Get_UserByUserID(UserId)

                Dim v_recipientEmail As String = ""
                ' When no user row is found, nothing is changed. The empty table is still passed
                ' to Update_User, and the mail goes to an empty address.
                If dsUser.Rows.Count > 0 Then
                    dsUser(0).Password = FendarenServices.SettingService.EncryptString(v_strPassword, UserId)
                    dsUser(0).Reset = True
                    v_recipientEmail = dsUser(0).Email
                End If

                ' The new password is stored before the mail is sent, so a mail failure returns
                ' False while the reset password is already in effect.
                FendarenServices.SettingService.Update_User(dsUser)

                'send email to new user
                Dim v_Subject As String = "Fendaren OnePortFolio Password Reset"
                Dim v_Body As String
                ' The body uses HTML line breaks and carries the user name and the new password in
                ' clear text.
                v_Body = "Your password has been reset." & "<br>" &
                    "According to our record, you have requested that your password be reset." & "<br>" &
                        "Your new login information is: " & "<br><br>" &
                        "Username:      " & UserId & "<br>" &
                        "Password:      " & v_strPassword
                Try
                    If SendMail(v_recipientEmail, v_Subject, v_Body) Then
                        MsgBox("Password reset completed." & vbCrLf & "Please check mailbox for temporary password.", vbInformation)
                    Else
                        MsgBox("Temporary password failed to send to recipient. Please contact administrator.", vbInformation)
                    End If
                    Return True
                Catch ex As Exception
                    MsgBox("User_ResetPassword.SendEmail=" & UserId & ", Email=" & v_recipientEmail & ", ErrorMessage=" & ex.Message, vbInformation)
                    Return False
                End Try
            End If

        Catch ex As Exception
            MsgBox("User_ResetPassword=" & UserId & ", ErrorMessage=" & ex.Message, vbCritical, "Error")
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Checks a candidate password against the company rules in a fixed order and returns the first
    ''' failing message, or the word Success. For example, with PasswordMinLength 8 and
    ''' PasswordMinUppercase 1, "abc12345!" passes the length check and fails on uppercase. Settings
    ''' are fetched from the service on each call, so seven round trips happen before any check
    ''' runs.
    ''' </summary>
    Private Shared Function ValidatePassword(ByVal Userid As String, ByVal pwd As String) As String

        Dim v_PasswordMinLength As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinLength")
        Dim v_PasswordMinNumeric As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinNumeric")
        Dim v_PasswordMinLowercase As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinLowercase")
        Dim v_PasswordMinUppercase As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinUppercase")
        Dim v_PasswordMinSpecial As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinSpecial")
        Dim v_PasswordRepeatChar As Boolean = FendarenServices.UtilityService.GetCompanySetting("PasswordRepeatCharacter")
        Dim v_PasswordBarPrevious As Boolean = FendarenServices.UtilityService.GetCompanySetting("PasswordBarPrevious")

        Dim v_Uppercase As New System.Text.RegularExpressions.Regex("[A-Z]")
        Dim v_Lowercase As New System.Text.RegularExpressions.Regex("[a-z]")
        Dim v_Number As New System.Text.RegularExpressions.Regex("[0-9]")
        ' This counts anything that is not an ASCII letter or digit, including spaces and accented
        ' letters. The uppercase and lowercase patterns count only A-Z and a-z.
        Dim v_Special As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")

        'Check same as user id
        If pwd = Userid Then
            Return "Password cannot same as User ID."
        End If
        'Check minimum length
        If Len(pwd) < v_PasswordMinLength Then
            Return "Password must have " & v_PasswordMinLength & " or more character(s)."
        End If

        If v_Uppercase.Matches(pwd).Count < v_PasswordMinUppercase Then
            Return "Password must contain at least " & v_PasswordMinUppercase & " Uppercase character(s)."
        End If

        If v_Lowercase.Matches(pwd).Count < v_PasswordMinLowercase Then
            Return "Password must contain at least " & v_PasswordMinLowercase & " Lowercase character(s)."
        End If

        If v_Number.Matches(pwd).Count < v_PasswordMinNumeric Then
            Return "Password must contain at least " & v_PasswordMinNumeric & " Number(s)."
        End If

        If v_Special.Matches(pwd).Count < v_PasswordMinSpecial Then
            Return "Password must contain at least " & v_PasswordMinSpecial & " Special character(s)."
        End If

        'Check repeated characters
        If Not v_PasswordRepeatChar Then
            If ValidatePasswordRepeatedChar(pwd) = False Then
                Return "Password cannot contain repeated character."
            End If
        End If

        Dim dsUserRestrictedPassword As New RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable
        dsUserRestrictedPassword = FendarenServices.SettingService.Get_UserRestrictedPassword

        'Check Password against reserved password
        For Each drUserRestrictedPassword As RS_Setting.dsClSecurity._UserRestrictedPasswordRow In dsUserRestrictedPassword
            ' This comparison also ignores case, so a restricted entry "Password1" blocks
            ' "PASSWORD1".
            If drUserRestrictedPassword.qRestrictedPassword = pwd Then
                Return "Password are restricted by the system."
            End If
        Next

        'Check Password Against Previous Password
        If v_PasswordBarPrevious Then
            Dim dsUserPasswordHst As New RS_Setting.dsClSecurity._UserPasswordHstDataTable
            dsUserPasswordHst = FendarenServices.SettingService.Get_UserPasswordHstByUserID(Userid)
            For Each drUserPasswordHst As RS_Setting.dsClSecurity._UserPasswordHstRow In dsUserPasswordHst
                ' The history check matches only when EncryptString returns the same text for the
                ' same password and user as when the history row was saved.
                If drUserPasswordHst.Password = FendarenServices.SettingService.EncryptString(pwd, Userid) Then
                    Return "Password are used before and restricted by system."
                End If
            Next
        End If

        Return "Success"

    End Function

    ''' <summary>
    ''' Returns True when no character occurs twice. Distinct compares characters exactly, so
    ''' "Abcb1" (4 distinct of 5) gives False, "aA" gives True, and an empty string (0 = 0) gives
    ''' True.
    ''' </summary>
    Private Shared Function ValidatePasswordRepeatedChar(ByVal v_sPassword As String) As Boolean
        Dim iUnique, iLen As Integer
        iUnique = v_sPassword.Distinct.Count
        iLen = v_sPassword.Length
        If iUnique = iLen Then
            Return True
        Else
            Return False
        End If

    End Function


    Private Shared Function GeneratePassword()

        ' Builds a pool of 62 character codes: 48–57 for digits, 97–122 for lowercase and 65–90
        ' for uppercase. No special characters are included, whatever PasswordMinSpecial says.
        Dim charArray As List(Of Integer) = New List(Of Integer)()
        For i = 48 To 57
            charArray.Add(i)
        Next
        For i = 97 To 122
            charArray.Add(i)
        Next
        For i = 65 To 90
            charArray.Add(i)
        Next

        Dim keys As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim output As System.Text.StringBuilder = New System.Text.StringBuilder()
        Dim PasswordLength As Integer
        Dim randomKey As Integer

        ' A setting of 0 gives an empty password.
        PasswordLength = FendarenServices.UtilityService.GetCompanySetting("PasswordMinLength")

        For ctr As Integer = 1 To PasswordLength
            ' Each position is drawn independently and uniformly from the 62 codes, so characters
            ' may repeat.
            randomKey = GetRandomIndex(keys, charArray.Count)
            output.Append(Chr(charArray(randomKey)))
        Next
        Return output.ToString()

    End Function

    ''' <summary>
    ''' Returns a uniform integer in 0 to maxValue - 1 by rejection sampling, and maxValue must be
    ''' positive. For maxValue 62: 4294967295 Mod 62 is 3, so the limit is 4294967292. The four
    ''' largest 32-bit values are redrawn, and the 4294967292 accepted values split evenly into 62
    ''' residues of 69273666 each.
    ''' </summary>
    Private Shared Function GetRandomIndex(ByVal rng As System.Security.Cryptography.RandomNumberGenerator, ByVal maxValue As Integer) As Integer
        Dim buffer(3) As Byte
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(maxValue))
        Dim value As UInteger
        Do
            rng.GetBytes(buffer)
            value = BitConverter.ToUInt32(buffer, 0)
        Loop While value >= limit
        Return CInt(value Mod CUInt(maxValue))
    End Function

    ''' <summary>
    ''' Returns True after the service accepts the mail and otherwise lets the exception propagate,
    ''' so callers see either True or an exception.
    ''' </summary>
    Private Shared Function SendMail(ByVal v_sEmailAddresses As String, ByVal v_sSubject As String, ByVal v_sBody As String) As Boolean

        Try

            FendarenServices.CTM_WCFService.SendMail(v_sEmailAddresses, v_sSubject, v_sBody)
            Return True
        Catch ex As Exception
            Throw

        End Try


    End Function

    Private Shared Function GetHttpBinding(ByVal endpointAddress As String) As System.ServiceModel.HttpBindingBase
        Dim basicHttpBinding As New System.ServiceModel.BasicHttpBinding()
        If endpointAddress.ToLower().Contains("https://") Then
            basicHttpBinding.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport
        Else
            basicHttpBinding.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.None
        End If

        basicHttpBinding.MaxReceivedMessageSize = Int32.MaxValue
        basicHttpBinding.Security.Transport.ClientCredentialType = System.ServiceModel.HttpClientCredentialType.None
        basicHttpBinding.CloseTimeout = TimeSpan.FromMinutes(15)
        basicHttpBinding.SendTimeout = TimeSpan.FromMinutes(15)
        basicHttpBinding.ReceiveTimeout = TimeSpan.FromMinutes(15)
        basicHttpBinding.OpenTimeout = TimeSpan.FromMinutes(15)
        Return basicHttpBinding
    End Function

    ''' <summary>
    ''' Sets how the WCF client checks the server certificate: chain trust with revocation checking
    ''' off. It also copies the user name and password stored by GetConnection into the client
    ''' credentials. It must be called before the first call on the channel, as every call site
    ''' does.
    ''' </summary>
    Private Shared Sub ConfigureSylaNiaServiceClient(ByVal client As SylaNia.SylaNiaService.SylaNiaServiceClient)
        client.ClientCredentials.ServiceCertificate.SslCertificateAuthentication = New System.ServiceModel.Security.X509ServiceCertificateAuthentication()
        client.ClientCredentials.ServiceCertificate.SslCertificateAuthentication.CertificateValidationMode = System.ServiceModel.Security.X509CertificateValidationMode.ChainTrust
        client.ClientCredentials.ServiceCertificate.Authentication.RevocationMode = System.Security.Cryptography.X509Certificates.X509RevocationMode.NoCheck
        client.ClientCredentials.ServiceCertificate.Authentication.CertificateValidationMode = System.ServiceModel.Security.X509CertificateValidationMode.ChainTrust
        client.ClientCredentials.UserName.UserName = currentUserId
        client.ClientCredentials.UserName.Password = currentUserPassword
    End Sub


    Private Shared Function AcceptAllCertifications(ByVal sender As Object, ByVal certification As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Missing, empty or "false" in any letter case gives False. Any other value, including "0" or
    ''' "no", gives True.
    ''' </summary>
    Private Shared Function ApiCallUseEncrption() As Boolean
        Dim v_encrytionConfig As String = GetDataFromConfig("ApiCallUseEncryption")
        If String.IsNullOrEmpty(v_encrytionConfig) OrElse v_encrytionConfig.ToLower.Equals("false") Then
            Return False
        Else
            Return True
        End If
    End Function


End Class

End Namespace
