Imports System.Web
Imports System.Web.UI
Imports System.Globalization
Imports Passwordstate

Partial Class passwords_Shared_viewhistory
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Runs its whole sequence only on the first request. The Next, Previous, Unmask and Close
    ''' postbacks go straight to their handlers, so the permission gate, the access-reason check and
    ''' the viewed-password audit are not repeated on them. The order of the steps matters.
    ''' QueryPasswordListOptions must run before the gate because it writes PasswordListPermissions,
    ''' ProvideAccessReason and HidePasswords into session. ApplyPasswordListColumnSettings must run
    ''' before PopulateFields because it fills the GenericFieldNFieldType labels that PopulateFields
    ''' reads.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath) ' Before we do anything, make sure we're authenticated correctly

            ' The style block is prefixed with a newline so the emitted CSS starts on its own line
            ' inside the head literal.
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' Don't want user to be able to navigate to this screen when doing an Admin function, only via the regular methods
            If Session("ImpersonatingUser") = "True" Then Response.Redirect("/error/insufficientpermissions2.aspx")


            ' If no list row is found, this call redirects with endResponse False. Execution then
            ' keeps running through the rest of Page_Load, and the session keys it would have set
            ' keep whatever values they held before.
            QueryPasswordListOptions() ' To get the password list options

            ' When the page was reached from administration, the whole permission gate below is
            ' skipped. Only the impersonation check above and the checkout, access-reason and
            ' display steps further down still apply.
            If Session("NavigatedFromAdministration") = "True" Then
                ' Don't do any further logic than this as we just want the user to view the screen
            Else
                ' Now check the users permissions for this particular screen
                If Session("PasswordListPermissions") = "V" Then
                    ' A "V" permission passes only when EnableCompareScreen is 1, 6, 11 or 16. For
                    ' example, 6 passes here and also for "M", but not for "A". A redirect without
                    ' a second argument ends the response, so a failed check stops the page.
                    ' ToString on a missing session value throws, so EnableCompareScreen must
                    ' already be in session.
                    If Session("EnableCompareScreen").ToString = "1" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "16" Then
                        ' This is fine for this permission level
                    Else
                        Response.Redirect("/error/insufficientpermissions6.aspx")
                    End If
                End If

                If Session("PasswordListPermissions") = "M" Then
                    ' An "M" permission passes only for 5, 6, 15 or 16. Tracing 15: it fails the
                    ' "V" list, passes here, and passes the "A" list as well.
                    If Session("EnableCompareScreen").ToString = "5" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
                        ' This is fine for this permission level
                    Else
                        Response.Redirect("/error/insufficientpermissions6.aspx")
                    End If
                End If

                If Session("PasswordListPermissions") = "A" Then
                    ' An "A" permission passes only for 10, 11, 15 or 16. Only 16 appears in all
                    ' three lists, so it is the one value that admits every permission level.
                    If Session("EnableCompareScreen").ToString = "10" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
                        ' This is fine for this permission level
                    Else
                        Response.Redirect("/error/insufficientpermissions6.aspx")
                    End If
                End If

                ' This rejection applies whatever the permission level. A level other than V, M or
                ' A (for example "G" from QueryPasswordListOptions) matches none of the three
                ' checks above, so this is the only EnableCompareScreen rule it is held to.
                If Session("EnableCompareScreen").ToString = "0" Then
                    Response.Redirect("/error/insufficientpermissions6.aspx")
                End If

                ' Access to the list is not enough. This call redirects away unless at least one
                ' access-control row exists for the specific password in Session("PasswordID").
                QueryIfUserHasPermissions() ' If the user has access to this screen, but has never viewed this password before, they wont have an entry in the PasswordObject table
                ' This function determines if they have ever been granted access directly or via a Security Group
            End If


            ' Runs before PopulateFields and before the viewed-event decision below, both of which
            ' branch on Session("RequiresCheckout") and Session("CheckOutUserID").
            Passwordstate.Password.PasswordCheckOutRequired(Session("PasswordID")) ' Check to see if this password requires Check Out

            ' When the list demands a reason and the query string does not carry
            ' ReasonProvided=True, the user is sent to the reason page. NavBackTo=ViewHistory is
            ' prepended and the whole current query string is passed along. The True argument ends
            ' this response, so nothing below runs or gets audited on that request.
            If Session("ProvideAccessReason") = "True" And Not Request.QueryString.Item("ReasonProvided") = "True" Then
                Response.Redirect("/passwords/shared/provideaccessreason2.aspx?NavBackTo=ViewHistory&" & Request.QueryString.ToString, True)
            End If


            ' Besides feeding the field-type labels to PopulateFields, this sets PasswordDiv
            ' visibility from the list's column settings. The CompareScreenPasswordVisibility rule
            ' below can still force that section hidden afterwards.
            ApplyPasswordListColumnSettings() ' Call this function to modify what we are displaying on the screen

            ' An empty navigation value, together with the still-empty LeftPasswordHistoryID
            ' label, makes PopulateFields request the starting pair with no anchor ID.
            PopulateFields("")

            ' Visibility "3" hides the password section outright. Because AddPasswordViewedEvent
            ' sits in the Else branch, no "Password Viewed" audit or subscriber notice is produced
            ' in that mode.
            If Session("CompareScreenPasswordVisibility") = "3" Then
                PasswordDiv.Visible = False
            Else
                ' The Unmask button appears only under the same condition that makes
                ' PopulateFields store real values in the hidden Password1HID/Password2HID cells,
                ' so the button always has something to reveal.
                If Session("CompareScreenPasswordVisibility") = "2" And Session("HidePasswords") <> True Then
                    UnmaskButton.Visible = True
                End If

                ' The view is audited here only when checkout is not required. With checkout
                ' required, PopulateFields replaces the password text for anyone who is not the
                ' current checkout holder.
                If Session("RequiresCheckout") = False Then
                    AddPasswordViewedEvent()

                    ' Only when opened from the passwords page: registers a startup script that,
                    ' once the page loads in the browser, calls refreshPasswordsGrid on the top
                    ' window's shell_frame.
                    If Request.QueryString("NavFrom") = "PasswordsPage" Then
                        Dim strScript As String = "top.frames['shell_frame'].refreshPasswordsGrid('');"
                        ScriptManager.RegisterStartupScript(Page, Page.GetType(), "RefreshGrid", strScript.ToString, True)
                    End If
                End If
            End If

        End If
    End Sub


    ''' <summary>
    ''' Loads the list-level options for Session("PasswordListID") and copies them into session,
    ''' where the permission gate, PopulateFields, MaskPassword's callers and the access-reason
    ''' check read them. Each returned row overwrites the same keys, so with several rows the values
    ''' from the last row are the ones that remain.
    ''' </summary>
    Sub QueryPasswordListOptions()
        ' Querying this information so we can perform permission checking, and not allow fancy URL's
        Dim strPermission As String = "G" ' default to G
        ' This empty table is replaced by the query result on either branch below; only the
        ' returned table is disposed at the end.
        Dim dtPasswords = New DataTable

        ' The administration path uses the _Admin access query. Every other path uses the ordinary
        ' access query for the current user. Both take the list ID as a one-element string array.
        If Session("NavigatedFromAdministration") = "True" Then
            dtPasswords = Passwordstate.PasswordList.QueryPasswordListAccess_Admin(New String() {Session("PasswordListID")})
        Else
            dtPasswords = Passwordstate.PasswordList.QueryPasswordListAccess(New String() {Session("PasswordListID")})
        End If

        ' With no row, FunctionCall records the page path and this method's name (obtained by
        ' reflection) for the error page. The redirect passes False, so the response is not ended
        ' and the caller continues.
        If dtPasswords.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each row As DataRow In dtPasswords.Rows
                ' The row's Permissions value drives both the guest branch below and the session
                ' permission level that Page_Load compares against "V", "M" and "A".
                strPermission = row("Permissions")

                ' Guest details are kept only when the level is "G" and
                ' Session("GuestCanCreatePasswords") is True. In every other case the three guest
                ' keys are set to Nothing, so values left by an earlier list do not carry over.
                If strPermission = "G" And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True

                    Session("GuestPermissionsSecurityGropID") = row("SecurityGroupID").ToString
                    Session("ADSecurityGroup") = row("ADSecurityGroup").ToString
                    Session("SecurityGroupName") = row("SecurityGroupName").ToString
                Else
                    Session("ApplyGuestPermissions") = False

                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                ' Store the highest permission level assigned to the user for this Password List
                Session("PasswordListPermissions") = strPermission

                ' These list options are copied unconverted from the row (some via ToString, some
                ' as raw objects). ProvideAccessReason in particular is later compared with "True"
                ' in Page_Load.
                Session("PrivatePasswordList") = row("PrivatePasswordList").ToString
                Session("PasswordList") = row("PasswordList")

                ' Setting this up so it can be used for Password Strength Testing
                Session("PasswordStrengthPolicyID") = row("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = row("PasswordGeneratorID").ToString
                Session("PasswordListCodePage") = row("CodePage").ToString
                Session("PreventPasswordReuse") = row("PreventPasswordReuse").ToString
                Session("PreventExpiryDateModification") = row("PreventExpiryDateModification")
                Session("ResetExpiryDate") = row("ResetExpiryDate")
                Session("PreventBadPasswordUse") = row("PreventBadPasswordUse")
                Session("ProvideAccessReason") = row("ProvideAccessReason")

                ' The list's tree path is stored as text; ToString turns a DBNull value into an
                ' empty string rather than throwing.
                Session("TreePath") = row("TreePath").ToString

                ' Administrators ("A") never have passwords hidden, whatever the list setting
                ' says. Every other level takes HidePasswords from the row. PopulateFields uses
                ' this to choose between masked and plain values, and Page_Load uses it to decide
                ' whether the Unmask button appears.
                If strPermission <> "A" Then
                    Session("HidePasswords") = row("HidePasswords")
                Else
                    Session("HidePasswords") = False
                End If
            Next
        End If

        dtPasswords.Dispose()
    End Sub


    ''' <summary>
    ''' Fills the left (suffix 1) and right (suffix 2) columns from the rows returned by
    ''' CompareSharedPasswordHistory, then highlights every field whose two rendered values differ.
    ''' The current pair is remembered between postbacks in the LeftPasswordHistoryID and
    ''' RightPasswordHistoryID labels, which keep their Text in view state. Any exception is logged
    ''' and swallowed, so the page still renders with whatever was filled before the failure.
    ''' </summary>
    Sub PopulateFields(ByVal strNavigation As String)
        ' These variables are passed as Session variables
        '    Session("PasswordListID")
        '    Session("PasswordID")
        '    Session("PasswordHistoryID")

        Dim dt As New DataTable
        ' strHistoryID is a String, but the branches assign CLng results, so the anchor ID is
        ' validated as a whole number and then converted back to text for the query array.
        Dim strHistoryID As String = ""
        Dim LeftHistoryID As String = LeftPasswordHistoryID.Text
        Dim RightHistoryID As String = RightPasswordHistoryID.Text

        Try
            ' Only want to change the history record shown in the screen when the user clicks Next or Previous.
            If LeftHistoryID = "" Then
                strHistoryID = ""
            ElseIf strNavigation = "Next" Then
                ' "Next" anchors on the right-hand record's ID. "Previous", or any other non-empty
                ' value, anchors on the left-hand one. A non-numeric label value makes CLng throw,
                ' which the Catch below logs.
                strHistoryID = CLng(RightPasswordHistoryID.Text)
            Else
                strHistoryID = CLng(LeftPasswordHistoryID.Text)
            End If

            ' The array order is fixed: navigation word, password ID, anchor history ID. Which
            ' records come back, and in what order, is decided by CompareSharedPasswordHistory;
            ' this method relies on that row order.
            dt = Passwordstate.PasswordHistory.CompareSharedPasswordHistory(New String() {strNavigation, Session("PasswordID"), strHistoryID})

            ' No history rows leads to the history-not-found page. Because the redirect passes
            ' False, execution falls through to dt.Dispose and the method returns normally.
            If dt.Rows.Count = 0 Then
                Response.Redirect("/error/historynotfound.aspx", False)
            ElseIf dt.Rows.Count = 1 Then
                For Each row As DataRow In dt.Rows
                    Dim strDateTime As String = ""
                    Dim dateFormat As DateTimeFormatInfo
                    Dim culture As CultureInfo


                    ' First we populate our Left Side
                    If Session("UserCultureInfo").ToString <> "" Then
                        dateFormat = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                        strDateTime = String.Format("{0:" & dateFormat.ShortDatePattern & " " & dateFormat.LongTimePattern & "}", CDate(row("DateChanged")))
                        DateChanged1.Text = strDateTime

                    Else ' Use default ASP.Net CultureInfo 
                        dateFormat = New System.Globalization.CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                        strDateTime = String.Format("{0:" & dateFormat.ShortDatePattern & " " & dateFormat.LongTimePattern & "}", CDate(row("DateChanged")))
                        DateChanged1.Text = strDateTime
                    End If

                    ' Each name part is HTML-encoded separately before being joined as "FirstName
                    ' Surname (UserID)". This is what the ChangedBy comparison later sees.
                    ChangedBy1.InnerHtml = HttpUtility.HtmlEncode(row("FirstName").ToString) & " " & HttpUtility.HtmlEncode(row("Surname").ToString) & " (" & HttpUtility.HtmlEncode(row("UserID").ToString) & ")"
                    Title1.InnerHtml = HttpUtility.HtmlEncode(row("Title").ToString)

                    ' Empty values are rendered as "&nbsp;". That exact string is also what
                    ' HighlightField2 tests for, so an empty side is never given the highlight
                    ' style.
                    If row("UserName").ToString <> "" Then
                        UserName1.InnerHtml = HttpUtility.HtmlEncode(row("UserName").ToString)
                    Else
                        UserName1.InnerHtml = "&nbsp;"
                    End If
                    If row("Description").ToString <> "" Then
                        Description1.InnerHtml = HttpUtility.HtmlEncode(row("Description").ToString)
                    Else
                        Description1.InnerHtml = "&nbsp;"
                    End If

                    ' The date-only fields use their own culture object. It defaults to the site
                    ' culture and is replaced when the user has one. Unlike the timestamp above,
                    ' it is created without the False flag.
                    culture = New CultureInfo(HttpContext.Current.Session("CultureInfo").ToString)
                    If HttpContext.Current.Session("UserCultureInfo").ToString <> "" Then culture = New CultureInfo(HttpContext.Current.Session("UserCultureInfo").ToString)

                    ' A generic field whose configured type, read from the hidden label filled by
                    ' ApplyPasswordListColumnSettings, equals 6 is cast to Date and shown with the
                    ' culture's short-date pattern "d". Any other type goes through
                    ' Common.DBTextToHTML. An empty value becomes "&nbsp;".
                    If row("GenericField1").ToString <> "" Then
                        If GenericField1FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField1")) Then
                                GenericField1_1.InnerHtml = CType(row("GenericField1"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField1_1.InnerHtml = Common.DBTextToHTML(row("GenericField1").ToString)
                        End If
                    Else
                        GenericField1_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField2").ToString <> "" Then
                        If GenericField2FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField2")) Then
                                GenericField2_1.InnerHtml = CType(row("GenericField2"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField2_1.InnerHtml = Common.DBTextToHTML(row("GenericField2").ToString)
                        End If
                    Else
                        GenericField2_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField3").ToString <> "" Then
                        If GenericField3FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField3")) Then
                                GenericField3_1.InnerHtml = CType(row("GenericField3"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField3_1.InnerHtml = Common.DBTextToHTML(row("GenericField3").ToString)
                        End If
                    Else
                        GenericField3_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField4").ToString <> "" Then
                        If GenericField4FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField4")) Then
                                GenericField4_1.InnerHtml = CType(row("GenericField4"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField4_1.InnerHtml = Common.DBTextToHTML(row("GenericField4").ToString)
                        End If
                    Else
                        GenericField4_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField5").ToString <> "" Then
                        If GenericField5FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField5")) Then
                                GenericField5_1.InnerHtml = CType(row("GenericField5"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField5_1.InnerHtml = Common.DBTextToHTML(row("GenericField5").ToString)
                        End If
                    Else
                        GenericField5_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField6").ToString <> "" Then
                        If GenericField6FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField6")) Then
                                GenericField6_1.InnerHtml = CType(row("GenericField6"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField6_1.InnerHtml = Common.DBTextToHTML(row("GenericField6").ToString)
                        End If
                    Else
                        GenericField6_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField7").ToString <> "" Then
                        If GenericField7FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField7")) Then
                                GenericField7_1.InnerHtml = CType(row("GenericField7"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField7_1.InnerHtml = Common.DBTextToHTML(row("GenericField7").ToString)
                        End If
                    Else
                        GenericField7_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField8").ToString <> "" Then
                        If GenericField8FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField8")) Then
                                GenericField8_1.InnerHtml = CType(row("GenericField8"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField8_1.InnerHtml = Common.DBTextToHTML(row("GenericField8").ToString)
                        End If
                    Else
                        GenericField8_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField9").ToString <> "" Then
                        If GenericField9FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField9")) Then
                                GenericField9_1.InnerHtml = CType(row("GenericField9"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField9_1.InnerHtml = Common.DBTextToHTML(row("GenericField9").ToString)
                        End If
                    Else
                        GenericField9_1.InnerHtml = "&nbsp;"
                    End If

                    If row("GenericField10").ToString <> "" Then
                        If GenericField10FieldType.Text = 6 Then
                            If Not IsDBNull(row("GenericField10")) Then
                                GenericField10_1.InnerHtml = CType(row("GenericField10"), Date).ToString("d", culture)
                            End If
                        Else
                            GenericField10_1.InnerHtml = Common.DBTextToHTML(row("GenericField10").ToString)
                        End If
                    Else
                        GenericField10_1.InnerHtml = "&nbsp;"
                    End If

                    ' The account-type icon is loaded from /images/LookupImages/ by file name.
                    ' Without a file name, a 16x16 spacer keeps the layout and the account-type
                    ' text is left blank, even if AccountType itself has a value.
                    If row("ImageFileName").ToString <> "" Then
                        AccountType1Image.ImageUrl = "/images/LookupImages/" & row("ImageFileName").ToString
                        AccountType1.InnerHtml = HttpUtility.HtmlEncode(row("AccountType").ToString)
                    Else
                        AccountType1Image.ImageUrl = "/images/spacer_16x16.png"
                        AccountType1.InnerHtml = "&nbsp;"
                    End If

                    ' The URL is shown as encoded text, not as a link.
                    If row("URL").ToString <> "" Then
                        URL1.InnerHtml = HttpUtility.HtmlEncode(row("URL").ToString)
                    Else
                        URL1.InnerHtml = "&nbsp;"
                    End If

                    ' There are three display modes. In visibility mode "2" without HidePasswords,
                    ' the mask is shown and the real encoded value goes into the hidden
                    ' Password1HID cell for UnmaskButton_Click. With HidePasswords True, only the
                    ' mask is shown and the hidden cell is not touched. Otherwise the plain value
                    ' is shown.
                    If row("Password").ToString <> "" Then

                        If Session("CompareScreenPasswordVisibility") = "2" And Session("HidePasswords") <> True Then ' Masked, but if user clicks, it shows
                            Password1HID.InnerHtml = HttpUtility.HtmlEncode(row("Password").ToString) ' This is a hidden variable storing the Password value
                            Password1.InnerHtml = HttpUtility.HtmlEncode(MaskPassword(row("Password").ToString))
                        ElseIf Session("HidePasswords") = True Then
                            Password1.InnerHtml = HttpUtility.HtmlEncode(MaskPassword(row("Password").ToString))
                        Else
                            Password1.InnerHtml = HttpUtility.HtmlEncode(row("Password").ToString)
                        End If
                    Else
                        Password1.InnerHtml = "&nbsp;"
                        Password1HID.InnerHtml = Password1.InnerHtml
                    End If
                    ' When checkout is required, the password is replaced by a notice on both the
                    ' visible and hidden cells unless the current user is the one who has it
                    ' checked out. For example, CheckOutUserID "" or another user's ID shows the
                    ' notice, while CheckOutUserID equal to Session("UserID") leaves the value set
                    ' above.
                    If Session("RequiresCheckout") = True Then
                        If Session("CheckOutUserID") <> "" And Session("CheckOutUserID") <> Session("UserID") Then
                            Password1.InnerHtml = "Checkout Option Prevents Viewing Password Values"
                            Password1HID.InnerHtml = Password1.InnerHtml
                        ElseIf Session("CheckOutUserID") = "" Then
                            Password1.InnerHtml = "Checkout Option Prevents Viewing Password Values"
                            Password1HID.InnerHtml = Password1.InnerHtml
                        End If
                    End If

                    If row("Notes").ToString <> "" Then
                        Notes1.InnerHtml = HttpUtility.HtmlEncode(row("Notes").ToString)
                    Else
                        Notes1.InnerHtml = "&nbsp;"
                    End If

                    ' ExpiryDate is checked for DBNull directly, since a null date cannot be cast.
                    ' A present date is shown with the short-date pattern of the culture chosen
                    ' above.
                    If Not IsDBNull(row("ExpiryDate")) Then
                        ExpiryDate1.InnerHtml = (CType(row("ExpiryDate"), Date)).ToString("d", culture)
                    Else
                        ExpiryDate1.InnerHtml = "&nbsp;"
                    End If

                    ' The right column is marked empty, its history ID cleared and the left ID
                    ' stored. A later Next anchor would therefore be the empty right ID, but both
                    ' buttons are disabled and their client handlers removed, so no navigation
                    ' postback can follow.
                    DateChanged2.Text = "No previous record to display"
                    LeftPasswordHistoryID.Text = row("PasswordHistoryID")
                    RightPasswordHistoryID.Text = ""

                    PreviousButton.Enabled = False
                    PreviousButton.OnClientClick = Nothing
                    PreviousButton.CssClass = "stLink2_Disabled"

                    NextButton.Enabled = False
                    NextButton.OnClientClick = Nothing
                    NextButton.CssClass = "stLink2_Disabled"
                Next
            Else
                ' i is a 1-based row counter. It is compared with TakeRow to decide which returned
                ' row fills the left column.
                Dim i As Integer = 1

                For Each row As DataRow In dt.Rows
                    Dim TakeRow As Integer = 0
                    ' On the first load or "Next", row 1 goes left. On "Previous", row 2 goes
                    ' left. Example with rows A then B: first load or Next gives A left and B
                    ' right; Previous gives B left and A right. Every row that is not TakeRow
                    ' writes the right column, so with more than two rows the last of them ends up
                    ' on the right.
                    If strHistoryID = "" Or strNavigation = "Next" Then
                        TakeRow = 1 ' This is just to ensure that the first row is taken
                    Else
                        TakeRow = 2
                    End If

                    If i = TakeRow Then
                        ' First we populate our Left Side
                        Dim strDateTime As String = ""
                        Dim dateFormat As DateTimeFormatInfo

                        If Session("UserCultureInfo").ToString <> "" Then
                            dateFormat = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                            strDateTime = String.Format("{0:" & dateFormat.ShortDatePattern & " " & dateFormat.LongTimePattern & "}", CDate(row("DateChanged")))
                            DateChanged1.Text = strDateTime

                        Else ' Use default ASP.Net CultureInfo 
                            dateFormat = New System.Globalization.CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                            strDateTime = String.Format("{0:" & dateFormat.ShortDatePattern & " " & dateFormat.LongTimePattern & "}", CDate(row("DateChanged")))
                            DateChanged1.Text = strDateTime
                        End If


                        ChangedBy1.InnerHtml = HttpUtility.HtmlEncode(row("FirstName").ToString) & " " & HttpUtility.HtmlEncode(row("Surname").ToString) & " (" & HttpUtility.HtmlEncode(row("UserID").ToString) & ")"

                        Title1.InnerHtml = HttpUtility.HtmlEncode(row("Title").ToString)

                        If row("UserName").ToString <> "" Then
                            UserName1.InnerHtml = HttpUtility.HtmlEncode(row("UserName").ToString)
                        Else
                            UserName1.InnerHtml = "&nbsp;"
                        End If
                        If row("Description").ToString <> "" Then
                            Description1.InnerHtml = HttpUtility.HtmlEncode(row("Description").ToString)
                        Else
                            Description1.InnerHtml = "&nbsp;"
                        End If

                        Dim culture As CultureInfo = New CultureInfo(HttpContext.Current.Session("CultureInfo").ToString)
                        If HttpContext.Current.Session("UserCultureInfo").ToString <> "" Then culture = New CultureInfo(HttpContext.Current.Session("UserCultureInfo").ToString)

                        ' The left column uses the same field-type, date-culture and "&nbsp;"
                        ' rules as the single-record branch, so both branches render identical
                        ' text for the same stored value.
                        If row("GenericField1").ToString <> "" Then
                            If GenericField1FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField1")) Then
                                    GenericField1_1.InnerHtml = CType(row("GenericField1"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField1_1.InnerHtml = Common.DBTextToHTML(row("GenericField1").ToString)
                            End If
                        Else
                            GenericField1_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField2").ToString <> "" Then
                            If GenericField2FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField2")) Then
                                    GenericField2_1.InnerHtml = CType(row("GenericField2"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField2_1.InnerHtml = Common.DBTextToHTML(row("GenericField2").ToString)
                            End If
                        Else
                            GenericField2_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField3").ToString <> "" Then
                            If GenericField3FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField3")) Then
                                    GenericField3_1.InnerHtml = CType(row("GenericField3"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField3_1.InnerHtml = Common.DBTextToHTML(row("GenericField3").ToString)
                            End If
                        Else
                            GenericField3_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField4").ToString <> "" Then
                            If GenericField4FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField4")) Then
                                    GenericField4_1.InnerHtml = CType(row("GenericField4"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField4_1.InnerHtml = Common.DBTextToHTML(row("GenericField4").ToString)
                            End If
                        Else
                            GenericField4_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField5").ToString <> "" Then
                            If GenericField5FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField5")) Then
                                    GenericField5_1.InnerHtml = CType(row("GenericField5"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField5_1.InnerHtml = Common.DBTextToHTML(row("GenericField5").ToString)
                            End If
                        Else
                            GenericField5_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField6").ToString <> "" Then
                            If GenericField6FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField6")) Then
                                    GenericField6_1.InnerHtml = CType(row("GenericField6"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField6_1.InnerHtml = Common.DBTextToHTML(row("GenericField6").ToString)
                            End If
                        Else
                            GenericField6_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField7").ToString <> "" Then
                            If GenericField7FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField7")) Then
                                    GenericField7_1.InnerHtml = CType(row("GenericField7"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField7_1.InnerHtml = Common.DBTextToHTML(row("GenericField7").ToString)
                            End If
                        Else
                            GenericField7_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField8").ToString <> "" Then
                            If GenericField8FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField8")) Then
                                    GenericField8_1.InnerHtml = CType(row("GenericField8"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField8_1.InnerHtml = Common.DBTextToHTML(row("GenericField8").ToString)
                            End If
                        Else
                            GenericField8_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField9").ToString <> "" Then
                            If GenericField9FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField9")) Then
                                    GenericField9_1.InnerHtml = CType(row("GenericField9"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField9_1.InnerHtml = Common.DBTextToHTML(row("GenericField9").ToString)
                            End If
                        Else
                            GenericField9_1.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField10").ToString <> "" Then
                            If GenericField10FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField10")) Then
                                    GenericField10_1.InnerHtml = CType(row("GenericField10"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField10_1.InnerHtml = Common.DBTextToHTML(row("GenericField10").ToString)
                            End If
                        Else
                            GenericField10_1.InnerHtml = "&nbsp;"
                        End If

                        If row("ImageFileName").ToString <> "" Then
                            AccountType1Image.ImageUrl = "/images/LookupImages/" & row("ImageFileName").ToString
                            AccountType1.InnerHtml = HttpUtility.HtmlEncode(row("AccountType").ToString)
                        Else
                            AccountType1Image.ImageUrl = "/images/spacer_16x16.png"
                            AccountType1.InnerHtml = "&nbsp;"
                        End If

                        If row("URL").ToString <> "" Then
                            URL1.InnerHtml = HttpUtility.HtmlEncode(row("URL").ToString)
                        Else
                            URL1.InnerHtml = "&nbsp;"
                        End If

                        ' The masking and checkout rules match the single-record branch, so an
                        ' unmaskable value exists in Password1HID only in visibility mode "2" when
                        ' HidePasswords is not True.
                        If row("Password").ToString <> "" Then
                            If Session("CompareScreenPasswordVisibility") = "2" And Session("HidePasswords") <> True Then ' Masked, but if user clicks, it shows
                                Password1HID.InnerHtml = HttpUtility.HtmlEncode(row("Password").ToString) ' This is a hidden variable storing the Password value
                                Password1.InnerHtml = HttpUtility.HtmlEncode(MaskPassword(row("Password").ToString))
                            ElseIf Session("HidePasswords") = True Then
                                Password1.InnerHtml = HttpUtility.HtmlEncode(MaskPassword(row("Password").ToString))
                            Else
                                Password1.InnerHtml = HttpUtility.HtmlEncode(row("Password").ToString)
                            End If
                        Else
                            Password1.InnerHtml = "&nbsp;"
                            Password1HID.InnerHtml = Password1.InnerHtml
                        End If
                        If Session("RequiresCheckout") = True Then
                            If Session("CheckOutUserID") <> "" And Session("CheckOutUserID") <> Session("UserID") Then
                                Password1.InnerHtml = "Checkout Option Prevents Viewing Password Values"
                                Password1HID.InnerHtml = Password1.InnerHtml
                            ElseIf Session("CheckOutUserID") = "" Then
                                Password1.InnerHtml = "Checkout Option Prevents Viewing Password Values"
                                Password1HID.InnerHtml = Password1.InnerHtml
                            End If
                        End If

                        If row("Notes").ToString <> "" Then
                            Notes1.InnerHtml = HttpUtility.HtmlEncode(row("Notes").ToString)
                        Else
                            Notes1.InnerHtml = "&nbsp;"
                        End If

                        If Not IsDBNull(row("ExpiryDate")) Then
                            ExpiryDate1.InnerHtml = (CType(row("ExpiryDate"), Date)).ToString("d", culture)
                        Else
                            ExpiryDate1.InnerHtml = "&nbsp;"
                        End If

                        ' Now need to disable the Previous button if the user in on the last history record
                        If row("PasswordHistoryID") = row("MaxPasswordHistoryID") Then
                            PreviousButton.Enabled = False
                            PreviousButton.OnClientClick = Nothing
                            PreviousButton.CssClass = "stLink2_Disabled"
                        End If

                        ' Store PasswordHistoryID to provide when the user clicks previous or next. We use the hidden control for this
                        LeftPasswordHistoryID.Text = row("PasswordHistoryID")
                    Else
                        ' The right column is filled with the same formatting, encoding and
                        ' masking rules as the left, writing to the controls with suffix 2 and to
                        ' Password2HID.
                        Dim strDateTime As String = ""
                        Dim dateFormat As DateTimeFormatInfo

                        If Session("UserCultureInfo").ToString <> "" Then
                            dateFormat = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                            strDateTime = String.Format("{0:" & dateFormat.ShortDatePattern & " " & dateFormat.LongTimePattern & "}", CDate(row("DateChanged")))
                            DateChanged2.Text = strDateTime

                        Else ' Use default ASP.Net CultureInfo 
                            dateFormat = New System.Globalization.CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                            strDateTime = String.Format("{0:" & dateFormat.ShortDatePattern & " " & dateFormat.LongTimePattern & "}", CDate(row("DateChanged")))
                            DateChanged2.Text = strDateTime
                        End If

                        ChangedBy2.InnerHtml = HttpUtility.HtmlEncode(row("FirstName").ToString) & " " & HttpUtility.HtmlEncode(row("Surname").ToString) & " (" & HttpUtility.HtmlEncode(row("UserID").ToString) & ")"

                        Title2.InnerHtml = HttpUtility.HtmlEncode(row("Title").ToString)

                        If row("UserName").ToString <> "" Then
                            UserName2.InnerHtml = HttpUtility.HtmlEncode(row("UserName").ToString)
                        Else
                            UserName2.InnerHtml = "&nbsp;"
                        End If
                        If row("Description").ToString <> "" Then
                            Description2.InnerHtml = HttpUtility.HtmlEncode(row("Description").ToString)
                        Else
                            Description2.InnerHtml = "&nbsp;"
                        End If

                        Dim culture As CultureInfo = New CultureInfo(HttpContext.Current.Session("CultureInfo").ToString)
                        If HttpContext.Current.Session("UserCultureInfo").ToString <> "" Then culture = New CultureInfo(HttpContext.Current.Session("UserCultureInfo").ToString)

                        ' The right-hand generic fields reuse the type labels shared with the
                        ' left, so a field is formatted the same way on both sides and the later
                        ' comparison checks like against like.
                        If row("GenericField1").ToString <> "" Then
                            If GenericField1FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField1")) Then
                                    GenericField1_2.InnerHtml = CType(row("GenericField1"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField1_2.InnerHtml = Common.DBTextToHTML(row("GenericField1").ToString)
                            End If
                        Else
                            GenericField1_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField2").ToString <> "" Then
                            If GenericField2FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField2")) Then
                                    GenericField2_2.InnerHtml = CType(row("GenericField2"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField2_2.InnerHtml = Common.DBTextToHTML(row("GenericField2").ToString)
                            End If
                        Else
                            GenericField2_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField3").ToString <> "" Then
                            If GenericField3FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField3")) Then
                                    GenericField3_2.InnerHtml = CType(row("GenericField3"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField3_2.InnerHtml = Common.DBTextToHTML(row("GenericField3").ToString)
                            End If
                        Else
                            GenericField3_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField4").ToString <> "" Then
                            If GenericField4FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField4")) Then
                                    GenericField4_2.InnerHtml = CType(row("GenericField4"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField4_2.InnerHtml = Common.DBTextToHTML(row("GenericField4").ToString)
                            End If
                        Else
                            GenericField4_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField5").ToString <> "" Then
                            If GenericField5FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField5")) Then
                                    GenericField5_2.InnerHtml = CType(row("GenericField5"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField5_2.InnerHtml = Common.DBTextToHTML(row("GenericField5").ToString)
                            End If
                        Else
                            GenericField5_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField6").ToString <> "" Then
                            If GenericField6FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField6")) Then
                                    GenericField6_2.InnerHtml = CType(row("GenericField6"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField6_2.InnerHtml = Common.DBTextToHTML(row("GenericField6").ToString)
                            End If
                        Else
                            GenericField6_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField7").ToString <> "" Then
                            If GenericField7FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField7")) Then
                                    GenericField7_2.InnerHtml = CType(row("GenericField7"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField7_2.InnerHtml = Common.DBTextToHTML(row("GenericField7").ToString)
                            End If
                        Else
                            GenericField7_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField8").ToString <> "" Then
                            If GenericField8FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField8")) Then
                                    GenericField8_2.InnerHtml = CType(row("GenericField8"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField8_2.InnerHtml = Common.DBTextToHTML(row("GenericField8").ToString)
                            End If
                        Else
                            GenericField8_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField9").ToString <> "" Then
                            If GenericField9FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField9")) Then
                                    GenericField9_2.InnerHtml = CType(row("GenericField9"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField9_2.InnerHtml = Common.DBTextToHTML(row("GenericField9").ToString)
                            End If
                        Else
                            GenericField9_2.InnerHtml = "&nbsp;"
                        End If

                        If row("GenericField10").ToString <> "" Then
                            If GenericField10FieldType.Text = 6 Then
                                If Not IsDBNull(row("GenericField10")) Then
                                    GenericField10_2.InnerHtml = CType(row("GenericField10"), Date).ToString("d", culture)
                                End If
                            Else
                                GenericField10_2.InnerHtml = Common.DBTextToHTML(row("GenericField10").ToString)
                            End If
                        Else
                            GenericField10_2.InnerHtml = "&nbsp;"
                        End If

                        If row("ImageFileName").ToString <> "" Then
                            AccountType2Image.ImageUrl = "/images/LookupImages/" & row("ImageFileName").ToString
                            AccountType2.InnerHtml = HttpUtility.HtmlEncode(row("AccountType").ToString)
                        Else
                            AccountType2Image.ImageUrl = "/images/spacer_16x16.png"
                            AccountType2.InnerHtml = "&nbsp;"
                        End If

                        If row("URL").ToString <> "" Then
                            URL2.InnerHtml = HttpUtility.HtmlEncode(row("URL").ToString)
                        Else
                            URL2.InnerHtml = "&nbsp;"
                        End If

                        ' The right password follows the same three display modes as the left.
                        ' Password2HID therefore holds a real value only in visibility mode "2"
                        ' without HidePasswords.
                        If row("Password").ToString <> "" Then
                            If Session("CompareScreenPasswordVisibility") = "2" And Session("HidePasswords") <> True Then ' Masked, but if user clicks, it shows
                                Password2HID.InnerHtml = HttpUtility.HtmlEncode(row("Password").ToString) ' This is a hidden variable storing the Password value
                                Password2.InnerHtml = HttpUtility.HtmlEncode(MaskPassword(row("Password").ToString))
                            ElseIf Session("HidePasswords") = True Then
                                Password2.InnerHtml = HttpUtility.HtmlEncode(MaskPassword(row("Password").ToString))
                            Else
                                Password2.InnerHtml = HttpUtility.HtmlEncode(row("Password").ToString)
                            End If
                        Else
                            Password2.InnerHtml = "&nbsp;"
                            Password2HID.InnerHtml = Password2.InnerHtml
                        End If
                        If Session("RequiresCheckout") = True Then
                            If Session("CheckOutUserID") <> "" And Session("CheckOutUserID") <> Session("UserID") Then
                                Password2.InnerHtml = "Checkout Option Prevents Viewing Password Values"
                                Password2HID.InnerHtml = Password2.InnerHtml
                            ElseIf Session("CheckOutUserID") = "" Then
                                Password2.InnerHtml = "Checkout Option Prevents Viewing Password Values"
                                Password2HID.InnerHtml = Password2.InnerHtml
                            End If
                        End If

                        If row("Notes").ToString <> "" Then
                            Notes2.InnerHtml = HttpUtility.HtmlEncode(row("Notes").ToString)
                        Else
                            Notes2.InnerHtml = "&nbsp;"
                        End If

                        If Not IsDBNull(row("ExpiryDate")) Then
                            ExpiryDate2.InnerHtml = (CType(row("ExpiryDate"), Date)).ToString("d", culture)
                        Else
                            ExpiryDate2.InnerHtml = "&nbsp;"
                        End If

                        ' Now need to disable the Next button if the user in on the first history record
                        If row("PasswordHistoryID") = row("MinPasswordHistoryID") Then
                            NextButton.Enabled = False
                            NextButton.OnClientClick = Nothing
                            NextButton.CssClass = "stLink2_Disabled"
                        End If

                        ' Store PasswordHistoryID to provide when the user clicks previous or next. We use the hidden control for this
                        RightPasswordHistoryID.Text = row("PasswordHistoryID")
                    End If

                    i += 1
                Next

                ' The comparisons run only after both columns are filled. They compare the
                ' rendered HTML, not the raw values, so masking affects the result. With
                ' PasswordMaskingLength 0, two different passwords of equal length produce
                ' identical masks and are not highlighted. With a fixed masking length, any two
                ' non-empty masked passwords match. The checkout notice on both sides also
                ' compares equal.
                If ChangedBy1.InnerHtml <> ChangedBy2.InnerHtml Then
                    HighlightField2(ChangedBy1)
                    HighlightField2(ChangedBy2)
                    ShowDifferenceImage(ChangedByImage)
                End If
                If Title1.InnerHtml <> Title2.InnerHtml Then
                    HighlightField2(Title1)
                    HighlightField2(Title2)
                    ShowDifferenceImage(TitleImage)
                End If
                If UserName1.InnerHtml <> UserName2.InnerHtml Then
                    HighlightField2(UserName1)
                    HighlightField2(UserName2)
                    ShowDifferenceImage(UserNameImage)
                End If
                If Description1.InnerHtml <> Description2.InnerHtml Then
                    HighlightField2(Description1)
                    HighlightField2(Description2)
                    ShowDifferenceImage(DescriptionImage)
                End If

                ' Generic fields are compared even when their row is hidden by the column
                ' settings; highlighting a hidden row has no visible effect.
                If GenericField1_1.InnerHtml <> GenericField1_2.InnerHtml Then
                    HighlightField2(GenericField1_1)
                    HighlightField2(GenericField1_2)
                    ShowDifferenceImage(GenericField1Image)
                End If
                If GenericField2_1.InnerHtml <> GenericField2_2.InnerHtml Then
                    HighlightField2(GenericField2_1)
                    HighlightField2(GenericField2_2)
                    ShowDifferenceImage(GenericField2Image)
                End If
                If GenericField3_1.InnerHtml <> GenericField3_2.InnerHtml Then
                    HighlightField2(GenericField3_1)
                    HighlightField2(GenericField3_2)
                    ShowDifferenceImage(GenericField3Image)
                End If
                If GenericField4_1.InnerHtml <> GenericField4_2.InnerHtml Then
                    HighlightField2(GenericField4_1)
                    HighlightField2(GenericField4_2)
                    ShowDifferenceImage(GenericField4Image)
                End If
                If GenericField5_1.InnerHtml <> GenericField5_2.InnerHtml Then
                    HighlightField2(GenericField5_1)
                    HighlightField2(GenericField5_2)
                    ShowDifferenceImage(GenericField5Image)
                End If
                If GenericField6_1.InnerHtml <> GenericField6_2.InnerHtml Then
                    HighlightField2(GenericField6_1)
                    HighlightField2(GenericField6_2)
                    ShowDifferenceImage(GenericField6Image)
                End If
                If GenericField7_1.InnerHtml <> GenericField7_2.InnerHtml Then
                    HighlightField2(GenericField7_1)
                    HighlightField2(GenericField7_2)
                    ShowDifferenceImage(GenericField7Image)
                End If
                If GenericField8_1.InnerHtml <> GenericField8_2.InnerHtml Then
                    HighlightField2(GenericField8_1)
                    HighlightField2(GenericField8_2)
                    ShowDifferenceImage(GenericField8Image)
                End If
                If GenericField9_1.InnerHtml <> GenericField9_2.InnerHtml Then
                    HighlightField2(GenericField9_1)
                    HighlightField2(GenericField9_2)
                    ShowDifferenceImage(GenericField9Image)
                End If
                If GenericField10_1.InnerHtml <> GenericField10_2.InnerHtml Then
                    HighlightField2(GenericField10_1)
                    HighlightField2(GenericField10_2)
                    ShowDifferenceImage(GenericField10Image)
                End If

                If AccountType1.InnerHtml <> AccountType2.InnerHtml Then
                    HighlightField2(AccountType1)
                    HighlightField2(AccountType2)
                    ShowDifferenceImage(AccountTypeImage)
                End If
                If URL1.InnerHtml <> URL2.InnerHtml Then
                    HighlightField2(URL1)
                    HighlightField2(URL2)
                    ShowDifferenceImage(URLImage)
                End If
                If Password1.InnerHtml <> Password2.InnerHtml Then
                    HighlightField2(Password1)
                    HighlightField2(Password2)
                    ShowDifferenceImage(PasswordImage)
                End If
                ' Notes are the one pair compared through InnerText rather than InnerHtml.
                If Notes1.InnerText <> Notes2.InnerText Then
                    HighlightField2(Notes1)
                    HighlightField2(Notes2)
                    ShowDifferenceImage(NotesImage)
                End If
                If ExpiryDate1.InnerHtml <> ExpiryDate2.InnerHtml Then
                    HighlightField2(ExpiryDate1)
                    HighlightField2(ExpiryDate2)
                    ShowDifferenceImage(ExpiryDateImage)
                End If
            End If
            ' The table is disposed only when no exception occurred, since the Catch block does
            ' not reach this line.
            dt.Dispose()
        Catch ex As Exception
            ' The message and stack trace are kept in session and logged through
            ' Common.AddDebugInfoData. The method then returns without redirecting, leaving the
            ' page partly populated.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString

            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
        End Try


    End Sub


    ''' <summary>
    ''' Builds the mask from one "*" plus a loop. With PasswordMaskingLength 0 the mask matches the
    ''' password length: "abc" loops for i = 0 to 1, adding two stars, giving "***". A non-zero
    ''' setting fixes the length: 8 always gives eight stars. An empty password still yields a
    ''' single "*", because the loop from 0 to -2 never runs.
    ''' </summary>
    Protected Function MaskPassword(ByVal strPassword As String) As String
        Dim intPasswordLength As Integer = strPassword.Length
        Dim i As Integer = 0

        Dim strOutput As String = "*"

        If Session("PasswordMaskingLength") = 0 Then
            For i = 0 To (intPasswordLength - 2)
                strOutput += "*"
            Next
        Else
            For i = 0 To (Session("PasswordMaskingLength") - 2)
                strOutput += "*"
            Next
        End If

        MaskPassword = strOutput
    End Function


    ''' <summary>
    ''' Requires at least one access-control row for Session("PasswordID"). Without one, the user is
    ''' redirected, and the redirect ends the response. With rows, Session("Permission") is set from
    ''' each in turn, so the last row's value remains.
    ''' </summary>
    Private Sub QueryIfUserHasPermissions()
        ' Querying this information so we can perform permission checking, and not allow fancy URL's
        Dim dt As New DataTable

        dt = Passwordstate.Password.QueryPasswordsACLForUser(New String() {Session("PasswordID")}) ' So we can check to see if the user has access to specific records

        If dt.Rows.Count = 0 Then
            ' When the ViewPassword query value is present, CBool decides which error page to use.
            ' A value of "True" gives insufficientpermissions. A value CBool cannot convert throws
            ' instead of redirecting.
            If Not Request.QueryString("ViewPassword") Is Nothing Then
                If CBool(Request.QueryString("ViewPassword")) = True Then
                    Response.Redirect("/error/insufficientpermissions.aspx")
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx") ' Just re-directing to this error page, it just doesn't matter
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx") ' Just re-directing to this error page, it just doesn't matter
            End If
        Else
            For Each row As DataRow In dt.Rows
                Session("Permission") = row("Permissions")
            Next
        End If
        dt.Dispose()
    End Sub


    ''' <summary>
    ''' Applies the list's column layout and generic-field definitions. When no settings row exists,
    ''' it falls back to fixed defaults and leaves the field-type labels with their markup values.
    ''' Otherwise each *_Settings string is split on ";": segment 0 converts to the row's
    ''' visibility, segment 2 is the generic field's label and segment 3 its type. Generic settings
    ''' therefore need at least four segments, or indexing throws.
    ''' </summary>
    Protected Sub ApplyPasswordListColumnSettings()
        Dim dt As New DataTable

        dt = Passwordstate.PasswordList.QueryPasswordListColumnSettings(Session("PasswordListID"))

        If dt.Rows.Count = 0 Then
            ' These defaults show the core fields and hide all ten generic fields and the account
            ' type, so their comparison rows do not appear.
            TitleDiv.Visible = True
            UserNameDiv.Visible = True
            DescriptionDiv.Visible = True

            GenericField1Div.Visible = False
            GenericField2Div.Visible = False
            GenericField3Div.Visible = False
            GenericField4Div.Visible = False
            GenericField5Div.Visible = False
            GenericField6Div.Visible = False
            GenericField7Div.Visible = False
            GenericField8Div.Visible = False
            GenericField9Div.Visible = False
            GenericField10Div.Visible = False

            AccountTypeDiv.Visible = False

            URLDiv.Visible = True
            PasswordDiv.Visible = True
            ExpiryDateDiv.Visible = True
            NotesDiv.Visible = True
        Else
            Dim arrUserName() As String
            Dim arrDescription() As String
            Dim arrAccountType() As String
            Dim arrGenericField1() As String
            Dim arrGenericField2() As String
            Dim arrGenericField3() As String
            Dim arrGenericField4() As String
            Dim arrGenericField5() As String
            Dim arrGenericField6() As String
            Dim arrGenericField7() As String
            Dim arrGenericField8() As String
            Dim arrGenericField9() As String
            Dim arrGenericField10() As String

            Dim arrURL() As String
            Dim arrPassword() As String
            Dim arrPasswordStrength() As String
            Dim arrExpiryDate() As String
            Dim arrNotes() As String

            For Each row As DataRow In dt.Rows
                ' Each setting is split on ";" with empty segments kept. For example, "False;;Cost
                ' Centre;6" gives index 0 "False", index 2 "Cost Centre" and index 3 "6".
                arrUserName = row("UserName_Settings").Split(New Char() {";"c})
                arrDescription = row("Description_Settings").Split(New Char() {";"c})
                arrAccountType = row("AccountType_Settings").Split(New Char() {";"c})

                arrURL = row("URL_Settings").Split(New Char() {";"c})
                arrPassword = row("Password_Settings").Split(New Char() {";"c})
                arrPasswordStrength = row("PasswordStrength_Settings").Split(New Char() {";"c})
                arrExpiryDate = row("ExpiryDate_Settings").Split(New Char() {";"c})
                arrNotes = row("Notes_Settings").Split(New Char() {";"c})

                arrGenericField1 = row("GenericField1_Settings").Split(New Char() {";"c})
                arrGenericField2 = row("GenericField2_Settings").Split(New Char() {";"c})
                arrGenericField3 = row("GenericField3_Settings").Split(New Char() {";"c})
                arrGenericField4 = row("GenericField4_Settings").Split(New Char() {";"c})
                arrGenericField5 = row("GenericField5_Settings").Split(New Char() {";"c})
                arrGenericField6 = row("GenericField6_Settings").Split(New Char() {";"c})
                arrGenericField7 = row("GenericField7_Settings").Split(New Char() {";"c})
                arrGenericField8 = row("GenericField8_Settings").Split(New Char() {";"c})
                arrGenericField9 = row("GenericField9_Settings").Split(New Char() {";"c})
                arrGenericField10 = row("GenericField10_Settings").Split(New Char() {";"c})

                ' The type segment is stored in a hidden label so that PopulateFields, which runs
                ' later in the same request and again on postbacks through view state, knows which
                ' fields to format as dates (type 6).
                GenericField1FieldType.Text = arrGenericField1(3)
                GenericField2FieldType.Text = arrGenericField2(3)
                GenericField3FieldType.Text = arrGenericField3(3)
                GenericField4FieldType.Text = arrGenericField4(3)
                GenericField5FieldType.Text = arrGenericField5(3)
                GenericField6FieldType.Text = arrGenericField6(3)
                GenericField7FieldType.Text = arrGenericField7(3)
                GenericField8FieldType.Text = arrGenericField8(3)
                GenericField9FieldType.Text = arrGenericField9(3)
                GenericField10FieldType.Text = arrGenericField10(3)


                ' Title is always shown. Every other row's visibility comes from CType of segment
                ' 0 to Boolean, which accepts "True"/"False" or numeric text; any other text
                ' throws.
                TitleDiv.Visible = True
                UserNameDiv.Visible = CType(arrUserName(0), Boolean)
                DescriptionDiv.Visible = CType(arrDescription(0), Boolean)

                GenericField1Div.Visible = CType(arrGenericField1(0), Boolean)
                GenericField2Div.Visible = CType(arrGenericField2(0), Boolean)
                GenericField3Div.Visible = CType(arrGenericField3(0), Boolean)
                GenericField4Div.Visible = CType(arrGenericField4(0), Boolean)
                GenericField5Div.Visible = CType(arrGenericField5(0), Boolean)
                GenericField6Div.Visible = CType(arrGenericField6(0), Boolean)
                GenericField7Div.Visible = CType(arrGenericField7(0), Boolean)
                GenericField8Div.Visible = CType(arrGenericField8(0), Boolean)
                GenericField9Div.Visible = CType(arrGenericField9(0), Boolean)
                GenericField10Div.Visible = CType(arrGenericField10(0), Boolean)

                AccountTypeDiv.Visible = CType(arrAccountType(0), Boolean)

                URLDiv.Visible = CType(arrURL(0), Boolean)
                PasswordDiv.Visible = CType(arrPassword(0), Boolean)
                ExpiryDateDiv.Visible = CType(arrExpiryDate(0), Boolean)
                NotesDiv.Visible = CType(arrNotes(0), Boolean)

                ' An empty label segment falls back to "Generic Field N". A configured label is
                ' HTML-encoded before it reaches the label control.
                If arrGenericField1(2) = "" Then
                    GenericField1Label.Text = "Generic Field 1"
                Else
                    GenericField1Label.Text = HttpUtility.HtmlEncode(arrGenericField1(2))
                End If
                If arrGenericField2(2) = "" Then
                    GenericField2Label.Text = "Generic Field 2"
                Else
                    GenericField2Label.Text = HttpUtility.HtmlEncode(arrGenericField2(2))
                End If
                If arrGenericField3(2) = "" Then
                    GenericField3Label.Text = "Generic Field 3"
                Else
                    GenericField3Label.Text = HttpUtility.HtmlEncode(arrGenericField3(2))
                End If
                If arrGenericField4(2) = "" Then
                    GenericField4Label.Text = "Generic Field 4"
                Else
                    GenericField4Label.Text = HttpUtility.HtmlEncode(arrGenericField4(2))
                End If
                If arrGenericField5(2) = "" Then
                    GenericField5Label.Text = "Generic Field 5"
                Else
                    GenericField5Label.Text = HttpUtility.HtmlEncode(arrGenericField5(2))
                End If
                If arrGenericField6(2) = "" Then
                    GenericField6Label.Text = "Generic Field 6"
                Else
                    GenericField6Label.Text = HttpUtility.HtmlEncode(arrGenericField6(2))
                End If
                If arrGenericField7(2) = "" Then
                    GenericField7Label.Text = "Generic Field 7"
                Else
                    GenericField7Label.Text = HttpUtility.HtmlEncode(arrGenericField7(2))
                End If
                If arrGenericField8(2) = "" Then
                    GenericField8Label.Text = "Generic Field 8"
                Else
                    GenericField8Label.Text = HttpUtility.HtmlEncode(arrGenericField8(2))
                End If
                If arrGenericField9(2) = "" Then
                    GenericField9Label.Text = "Generic Field 9"
                Else
                    GenericField9Label.Text = HttpUtility.HtmlEncode(arrGenericField9(2))
                End If
                If arrGenericField10(2) = "" Then
                    GenericField10Label.Text = "Generic Field 10"
                Else
                    GenericField10Label.Text = HttpUtility.HtmlEncode(arrGenericField10(2))
                End If
            Next
        End If
        dt.Dispose()
    End Sub


    ''' <summary>
    ''' Late-bound because the parameter is untyped. This suits controls exposing Text, ForeColor,
    ''' BackColor and Font. It applies white bold text on RGB 53,53,53 unless Text is "&amp;nbsp;".
    ''' </summary>
    Sub HighlightField(ByVal objMyField)
        If objMyField.Text <> "&nbsp;" Then
            objMyField.ForeColor = Drawing.Color.White
            objMyField.BackColor = Drawing.Color.FromArgb(53, 53, 53)
            objMyField.Font.Bold = True
        End If
    End Sub

    ''' <summary>
    ''' The inline-style counterpart used for the HTML cells filled by PopulateFields. #353535 is
    ''' the same colour as RGB 53,53,53 above. Cells holding "&amp;nbsp;" are skipped, so when one
    ''' side is empty only the populated side is highlighted, while the difference icon is still
    ''' shown.
    ''' </summary>
    Sub HighlightField2(ByVal objMyField)
        If objMyField.innerHtml <> "&nbsp;" Then
            objMyField.Style("color") = "White"
            objMyField.Style("background-color") = "#353535"
            objMyField.Style("font-weight") = "Bold"
        End If
    End Sub


    ''' <summary>
    ''' Late-bound assignment of ImageURL. ResetHighlightedFields sets the same images back to
    ''' compare_same.png.
    ''' </summary>
    Sub ShowDifferenceImage(ByVal objMyField)
        objMyField.ImageURL = "~/images/compare_different.png"
    End Sub

    ''' <summary>
    ''' Writes one "Password Viewed" audit entry and notifies subscribers for the current password.
    ''' The message is built from the user's session name and ID plus the password's title, list,
    ''' user name and description. Empty user names and descriptions are left out of the details
    ''' part. With no password row, it records FunctionCall and redirects without ending the
    ''' response.
    ''' </summary>
    Sub AddPasswordViewedEvent()
        Dim dt As New DataTable
        Dim strPasswordID As String = ""
        Dim strTitle As String = ""
        Dim strDescription As String = ""
        Dim strUserName As String = ""
        Dim strAuditMessage As String = ""
        Dim strAccessReason As String = ""

        dt = Passwordstate.Password.QueryPassword(New String() {Session("PasswordListID"), Session("PasswordID")})

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each row As DataRow In dt.Rows
                strPasswordID = Session("PasswordID").ToString
                strTitle = row("Title").ToString
                strDescription = row("Description").ToString
                strUserName = row("UserName").ToString
                ' Title, list name and details are concatenated without encoding, producing text
                ' such as "First Surname (UserID) viewed the password for 'Title' (List). (Title =
                ' Title, UserName = x)."
                strAuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & strTitle & "' (" & row("PasswordList") & "). "

                Dim strPasswordDetails As String = "(Title = " & strTitle
                If strUserName <> "" Then strPasswordDetails = strPasswordDetails & ", UserName = " & strUserName
                If strDescription <> "" Then strPasswordDetails = strPasswordDetails & ", Description = " & strDescription

                strAuditMessage = strAuditMessage & strPasswordDetails & ")."

                ' A supplied reason is appended to both the audit text and the separate subscriber
                ' text, with a full stop added only when missing. "Maintenance" becomes " Reason:
                ' Maintenance.", while "Done." stays " Reason: Done.".
                If Session("AccessReason") <> "" Then
                    strAuditMessage += " Reason: " & Session("AccessReason")
                    If Right(Session("AccessReason"), 1) <> "." Then strAuditMessage = strAuditMessage & "."

                    strAccessReason = " Reason: " & Session("AccessReason")
                    If Right(Session("AccessReason"), 1) <> "." Then strAccessReason = strAccessReason & "."
                End If

                ' Subscribers receive only the reason fragment, while the audit entry receives the
                ' full message. Both are keyed by the list ID and password ID.
                Email.NotifySubscribers("Password Viewed", Session("PasswordListID"), row("PasswordList"), strPasswordID, strTitle, strAccessReason)
                Audit.AddAuditing("Password Viewed", strAuditMessage, Session("PasswordListID"), strPasswordID)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Both buttons are re-enabled first because PopulateFields only ever disables them; it
    ''' disables each again if the new pair sits at an end of the history. Highlights are reset
    ''' before repopulating because inline styles and icons persist across postbacks in view state.
    ''' Without the reset, fields that now match would stay highlighted.
    ''' </summary>
    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click
        PreviousButton.Enabled = True
        ' Blanks any client-side OnClick attribute that may be present on the button.
        PreviousButton.Attributes.Item("OnClick") = ""
        PreviousButton.CssClass = "stLink2"

        NextButton.Enabled = True
        NextButton.Attributes.Item("OnClick") = ""
        NextButton.CssClass = "stLink2"

        ResetHighlightedFields()
        PopulateFields("Next")
    End Sub


    ''' <summary>
    ''' Same reset sequence as NextButton_Click. Passing "Previous" makes PopulateFields anchor on
    ''' the left record's ID and place the second returned row on the left.
    ''' </summary>
    Protected Sub PreviousButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviousButton.Click
        PreviousButton.Enabled = True
        PreviousButton.Attributes.Item("OnClick") = ""
        PreviousButton.CssClass = "stLink2"

        NextButton.Enabled = True
        NextButton.Attributes.Item("OnClick") = ""
        NextButton.CssClass = "stLink2"

        ResetHighlightedFields()
        PopulateFields("Previous")
    End Sub


    ''' <summary>
    ''' Restores every pair that PopulateFields can highlight to grey #777777 text on #f5f6f7 at
    ''' normal weight, and sets each difference icon back to compare_same.png. Any field added to
    ''' the comparisons needs a matching block here.
    ''' </summary>
    Public Sub ResetHighlightedFields()
        ChangedBy1.Style("color") = "#777777"
        ChangedBy1.Style("background-color") = "#f5f6f7"
        ChangedBy1.Style("font-weight") = "Normal"
        ChangedBy2.Style("color") = "#777777"
        ChangedBy2.Style("background-color") = "#f5f6f7"
        ChangedBy2.Style("font-weight") = "Normal"
        ChangedByImage.ImageUrl = "~/images/compare_same.png"

        Title1.Style("color") = "#777777"
        Title1.Style("background-color") = "#f5f6f7"
        Title1.Style("font-weight") = "Normal"
        Title2.Style("color") = "#777777"
        Title2.Style("background-color") = "#f5f6f7"
        Title2.Style("font-weight") = "Normal"
        TitleImage.ImageUrl = "~/images/compare_same.png"

        UserName1.Style("color") = "#777777"
        UserName1.Style("background-color") = "#f5f6f7"
        UserName1.Style("font-weight") = "Normal"
        UserName2.Style("color") = "#777777"
        UserName2.Style("background-color") = "#f5f6f7"
        UserName2.Style("font-weight") = "Normal"
        UserNameImage.ImageUrl = "~/images/compare_same.png"

        Description1.Style("color") = "#777777"
        Description1.Style("background-color") = "#f5f6f7"
        Description1.Style("font-weight") = "Normal"
        Description2.Style("color") = "#777777"
        Description2.Style("background-color") = "#f5f6f7"
        Description2.Style("font-weight") = "Normal"
        DescriptionImage.ImageUrl = "~/images/compare_same.png"

        GenericField1_1.Style("color") = "#777777"
        GenericField1_1.Style("background-color") = "#f5f6f7"
        GenericField1_1.Style("font-weight") = "Normal"
        GenericField1_2.Style("color") = "#777777"
        GenericField1_2.Style("background-color") = "#f5f6f7"
        GenericField1_2.Style("font-weight") = "Normal"
        GenericField1Image.ImageUrl = "~/images/compare_same.png"

        GenericField2_1.Style("color") = "#777777"
        GenericField2_1.Style("background-color") = "#f5f6f7"
        GenericField2_1.Style("font-weight") = "Normal"
        GenericField2_2.Style("color") = "#777777"
        GenericField2_2.Style("background-color") = "#f5f6f7"
        GenericField2_2.Style("font-weight") = "Normal"
        GenericField2Image.ImageUrl = "~/images/compare_same.png"

        GenericField3_1.Style("color") = "#777777"
        GenericField3_1.Style("background-color") = "#f5f6f7"
        GenericField3_1.Style("font-weight") = "Normal"
        GenericField3_2.Style("color") = "#777777"
        GenericField3_2.Style("background-color") = "#f5f6f7"
        GenericField3_2.Style("font-weight") = "Normal"
        GenericField3Image.ImageUrl = "~/images/compare_same.png"

        GenericField4_1.Style("color") = "#777777"
        GenericField4_1.Style("background-color") = "#f5f6f7"
        GenericField4_1.Style("font-weight") = "Normal"
        GenericField4_2.Style("color") = "#777777"
        GenericField4_2.Style("background-color") = "#f5f6f7"
        GenericField4_2.Style("font-weight") = "Normal"
        GenericField4Image.ImageUrl = "~/images/compare_same.png"

        GenericField5_1.Style("color") = "#777777"
        GenericField5_1.Style("background-color") = "#f5f6f7"
        GenericField5_1.Style("font-weight") = "Normal"
        GenericField5_2.Style("color") = "#777777"
        GenericField5_2.Style("background-color") = "#f5f6f7"
        GenericField5_2.Style("font-weight") = "Normal"
        GenericField5Image.ImageUrl = "~/images/compare_same.png"

        GenericField6_1.Style("color") = "#777777"
        GenericField6_1.Style("background-color") = "#f5f6f7"
        GenericField6_1.Style("font-weight") = "Normal"
        GenericField6_2.Style("color") = "#777777"
        GenericField6_2.Style("background-color") = "#f5f6f7"
        GenericField6_2.Style("font-weight") = "Normal"
        GenericField6Image.ImageUrl = "~/images/compare_same.png"

        GenericField7_1.Style("color") = "#777777"
        GenericField7_1.Style("background-color") = "#f5f6f7"
        GenericField7_1.Style("font-weight") = "Normal"
        GenericField7_2.Style("color") = "#777777"
        GenericField7_2.Style("background-color") = "#f5f6f7"
        GenericField7_2.Style("font-weight") = "Normal"
        GenericField7Image.ImageUrl = "~/images/compare_same.png"

        GenericField8_1.Style("color") = "#777777"
        GenericField8_1.Style("background-color") = "#f5f6f7"
        GenericField8_1.Style("font-weight") = "Normal"
        GenericField8_2.Style("color") = "#777777"
        GenericField8_2.Style("background-color") = "#f5f6f7"
        GenericField8_2.Style("font-weight") = "Normal"
        GenericField8Image.ImageUrl = "~/images/compare_same.png"

        GenericField9_1.Style("color") = "#777777"
        GenericField9_1.Style("background-color") = "#f5f6f7"
        GenericField9_1.Style("font-weight") = "Normal"
        GenericField9_2.Style("color") = "#777777"
        GenericField9_2.Style("background-color") = "#f5f6f7"
        GenericField9_2.Style("font-weight") = "Normal"
        GenericField9Image.ImageUrl = "~/images/compare_same.png"

        GenericField10_1.Style("color") = "#777777"
        GenericField10_1.Style("background-color") = "#f5f6f7"
        GenericField10_1.Style("font-weight") = "Normal"
        GenericField10_2.Style("color") = "#777777"
        GenericField10_2.Style("background-color") = "#f5f6f7"
        GenericField10_2.Style("font-weight") = "Normal"
        GenericField10Image.ImageUrl = "~/images/compare_same.png"

        AccountType1.Style("color") = "#777777"
        AccountType1.Style("background-color") = "#f5f6f7"
        AccountType1.Style("font-weight") = "Normal"
        AccountType2.Style("color") = "#777777"
        AccountType2.Style("background-color") = "#f5f6f7"
        AccountType2.Style("font-weight") = "Normal"
        AccountTypeImage.ImageUrl = "~/images/compare_same.png"

        URL1.Style("color") = "#777777"
        URL1.Style("background-color") = "#f5f6f7"
        URL1.Style("font-weight") = "Normal"
        URL2.Style("color") = "#777777"
        URL2.Style("background-color") = "#f5f6f7"
        URL2.Style("font-weight") = "Normal"
        URLImage.ImageUrl = "~/images/compare_same.png"

        Password1.Style("color") = "#777777"
        Password1.Style("background-color") = "#f5f6f7"
        Password1.Style("font-weight") = "Normal"
        Password2.Style("color") = "#777777"
        Password2.Style("background-color") = "#f5f6f7"
        Password2.Style("font-weight") = "Normal"
        PasswordImage.ImageUrl = "~/images/compare_same.png"

        ExpiryDate1.Style("color") = "#777777"
        ExpiryDate1.Style("background-color") = "#f5f6f7"
        ExpiryDate1.Style("font-weight") = "Normal"
        ExpiryDate2.Style("color") = "#777777"
        ExpiryDate2.Style("background-color") = "#f5f6f7"
        ExpiryDate2.Style("font-weight") = "Normal"
        ExpiryDateImage.ImageUrl = "~/images/compare_same.png"

        Notes1.Style("color") = "#777777"
        Notes1.Style("background-color") = "#f5f6f7"
        Notes1.Style("font-weight") = "Normal"
        Notes2.Style("color") = "#777777"
        Notes2.Style("background-color") = "#f5f6f7"
        Notes2.Style("font-weight") = "Normal"
        NotesImage.ImageUrl = "~/images/compare_same.png"

    End Sub

    ''' <summary>
    ''' Copies the hidden cells into the visible ones. Real values are present only when
    ''' PopulateFields ran in visibility mode "2" without HidePasswords. Otherwise the hidden cells
    ''' hold "&amp;nbsp;", the checkout notice, or whatever they held before. This handler records
    ''' no audit entry.
    ''' </summary>
    Protected Sub UnmaskButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnmaskButton.Click
        Password1.InnerHtml = Password1HID.InnerHtml
        Password2.InnerHtml = Password2HID.InnerHtml
    End Sub

    ''' <summary>
    ''' When the page was opened from PasswordsHome, the list context is restored from
    ''' Session("PasswordFolderID") and the selected password is dropped. The checkout flag is
    ''' always removed. The Close_Window client function then runs on the returned page.
    ''' </summary>
    Protected Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Session("PasswordListID") = Session("PasswordFolderID")
            Session.Remove("PasswordID")
        End If

        Session.Remove("RequiresCheckout")

        Dim strScript As String = "Close_Window();"
        ScriptManager.RegisterStartupScript(Page, Page.GetType(), "CloseWindow", strScript.ToString, True)
    End Sub


End Class
