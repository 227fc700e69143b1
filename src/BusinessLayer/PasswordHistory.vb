Namespace Passwordstate

    Public Class PasswordHistory

        ''' <summary>
        ''' Two history records of a password for the compare screen: {navigation, passwordID, historyID}.
        ''' "" gives the two newest, newest first; "Next" the record historyID and the one just older,
        ''' newest first; "Previous" the record historyID and the one just newer, oldest first. Each
        ''' row holds who changed it, its account type and the password's highest and lowest history IDs.
        ''' </summary>
        Public Shared Function CompareSharedPasswordHistory(ByVal values As String()) As DataTable
            Dim selection As String
            Select Case values(0)
                Case "Next"
                    selection = "AND h.PasswordHistoryID <= @p1 ORDER BY h.PasswordHistoryID DESC"
                Case "Previous"
                    selection = "AND h.PasswordHistoryID >= @p1 ORDER BY h.PasswordHistoryID"
                Case Else
                    selection = "ORDER BY h.PasswordHistoryID DESC"
            End Select

            Return Database.Query("SELECT h.*, u.FirstName, u.Surname, a.AccountType, a.ImageFileName, " &
                                  "(SELECT MAX(PasswordHistoryID) FROM PasswordsHistory WHERE PasswordID = h.PasswordID) AS MaxPasswordHistoryID, " &
                                  "(SELECT MIN(PasswordHistoryID) FROM PasswordsHistory WHERE PasswordID = h.PasswordID) AS MinPasswordHistoryID " &
                                  "FROM PasswordsHistory h LEFT JOIN Users u ON u.UserID = h.UserID " &
                                  "LEFT JOIN AccountTypes a ON a.AccountTypeID = h.AccountTypeID " &
                                  "WHERE h.PasswordID = @p0 " & selection & " LIMIT 2", values(1), values(2))
        End Function

    End Class

End Namespace
