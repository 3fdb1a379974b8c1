Namespace Passwordstate

    Public Class User

        Public Shared Function QueryUser(parameters As String()) As DataTable
            ' Only parameters(0), the UserID, is read, so the array needs at least one element.
            ' The table holds every column of Users and has no row for an unknown ID.
            Return Database.Query("SELECT * FROM Users WHERE UserID = @p0", parameters(0))
        End Function

        ''' <summary>Saves an account that signs in through the directory.</summary>
        Public Shared Sub UpdateUserAccount(userID As String, firstName As String, surname As String, emailAddress As String, cultureInfo As String,
                                            passwordVisibility As String, autoGeneratePasswords As String, showActionsToolbar As String,
                                            defaultPasswordListTemplate As String, enableSearchStickiness As String, authenticationOption As String,
                                            separatePassword As String, googleTFSecretKey As Object, mobileHomePage As String, mobileMaxRecords As String,
                                            securIDUserID As String, sortPasswordListGrids As String, sortHomeFolderGrids As String,
                                            defaultPasswordListTemplatePermissions As String, tempPinCodeEmailAddress As String, authAnvilUsername As String,
                                            baseColor As String, backgroundColor As String, department As String, office As String, duoUserName As String,
                                            safeNetUserName As String, otpType As String, totpTimeStep As String, totpClockDrift As String,
                                            hotpUserCounter As String, hotpOTPDigits As String, otpSecretKey As String, radiusUserName As String, siteID As String)
            ' Each key is a Users column, and its position becomes the parameter index: FirstName
            ' binds @p0, SiteID @p33 and the UserID @p34. Unlike UpdateUserAccountForms, this
            ' writes SeparatePassword and leaves Password and ResetPasswordFirstLogon as they are.
            ' googleTFSecretKey is typed Object, so it can carry DBNull; Update treats DBNull and
            ' Nothing alike, and both are written as NULL.
            Update(userID, New Dictionary(Of String, Object) From {
                {"FirstName", firstName}, {"Surname", surname}, {"EmailAddress", emailAddress}, {"CultureInfo", cultureInfo},
                {"PasswordVisibility", passwordVisibility}, {"AutoGeneratePasswords", autoGeneratePasswords}, {"ShowActionsToolbar", showActionsToolbar},
                {"DefaultPasswordListTemplate", defaultPasswordListTemplate}, {"EnableSearchStickiness", enableSearchStickiness},
                {"AuthenticationOption", authenticationOption}, {"SeparatePassword", separatePassword}, {"GoogleTFSecretKey", googleTFSecretKey},
                {"MobileHomePage", mobileHomePage}, {"MobileMaxRecords", mobileMaxRecords}, {"SecurIDUserID", securIDUserID},
                {"SortPasswordListGrids", sortPasswordListGrids}, {"SortHomeFolderGrids", sortHomeFolderGrids},
                {"DefaultPasswordListTemplatePermissions", defaultPasswordListTemplatePermissions}, {"TempPinCodeEmailAddress", tempPinCodeEmailAddress},
                {"AuthAnvilUsername", authAnvilUsername}, {"BaseColor", baseColor}, {"BackgroundColor", backgroundColor}, {"Department", department},
                {"Office", office}, {"DuoUserName", duoUserName}, {"SafeNetUserName", safeNetUserName}, {"OTPType", otpType},
                {"TOTPTimeStep", totpTimeStep}, {"TOTPClockDrift", totpClockDrift}, {"HOTPUserCounter", hotpUserCounter},
                {"HOTPOTPDigits", hotpOTPDigits}, {"OTPSecretKey", otpSecretKey}, {"RADIUSUserName", radiusUserName}, {"SiteID", siteID}})
        End Sub

        ''' <summary>Saves an account that signs in with a password of its own (forms-based or non-directory).</summary>
        Public Shared Sub UpdateUserAccountForms(userID As String, firstName As String, surname As String, emailAddress As String, password As String,
                                                 cultureInfo As String, passwordVisibility As String, autoGeneratePasswords As String,
                                                 showActionsToolbar As String, defaultPasswordListTemplate As String, enableSearchStickiness As String,
                                                 authenticationOption As String, googleTFSecretKey As Object, mobileHomePage As String,
                                                 mobileMaxRecords As String, securIDUserID As String, sortPasswordListGrids As String,
                                                 sortHomeFolderGrids As String, defaultPasswordListTemplatePermissions As String,
                                                 tempPinCodeEmailAddress As String, authAnvilUsername As String, baseColor As String,
                                                 backgroundColor As String, department As String, office As String, duoUserName As String,
                                                 safeNetUserName As String, resetPasswordFirstLogon As String, otpType As String, totpTimeStep As String,
                                                 totpClockDrift As String, hotpUserCounter As String, hotpOTPDigits As String, otpSecretKey As String,
                                                 radiusUserName As String, siteID As String)
            ' Adds Password and ResetPasswordFirstLogon and leaves SeparatePassword untouched,
            ' giving 35 columns: SiteID binds @p34 and the UserID @p35. Password is written
            ' exactly as passed to this method.
            Update(userID, New Dictionary(Of String, Object) From {
                {"FirstName", firstName}, {"Surname", surname}, {"EmailAddress", emailAddress}, {"Password", password}, {"CultureInfo", cultureInfo},
                {"PasswordVisibility", passwordVisibility}, {"AutoGeneratePasswords", autoGeneratePasswords}, {"ShowActionsToolbar", showActionsToolbar},
                {"DefaultPasswordListTemplate", defaultPasswordListTemplate}, {"EnableSearchStickiness", enableSearchStickiness},
                {"AuthenticationOption", authenticationOption}, {"GoogleTFSecretKey", googleTFSecretKey},
                {"MobileHomePage", mobileHomePage}, {"MobileMaxRecords", mobileMaxRecords}, {"SecurIDUserID", securIDUserID},
                {"SortPasswordListGrids", sortPasswordListGrids}, {"SortHomeFolderGrids", sortHomeFolderGrids},
                {"DefaultPasswordListTemplatePermissions", defaultPasswordListTemplatePermissions}, {"TempPinCodeEmailAddress", tempPinCodeEmailAddress},
                {"AuthAnvilUsername", authAnvilUsername}, {"BaseColor", baseColor}, {"BackgroundColor", backgroundColor}, {"Department", department},
                {"Office", office}, {"DuoUserName", duoUserName}, {"SafeNetUserName", safeNetUserName},
                {"ResetPasswordFirstLogon", resetPasswordFirstLogon}, {"OTPType", otpType},
                {"TOTPTimeStep", totpTimeStep}, {"TOTPClockDrift", totpClockDrift}, {"HOTPUserCounter", hotpUserCounter},
                {"HOTPOTPDigits", hotpOTPDigits}, {"OTPSecretKey", otpSecretKey}, {"RADIUSUserName", radiusUserName}, {"SiteID", siteID}})
        End Sub

        Private Shared Sub Update(userID As String, columns As Dictionary(Of String, Object))
            ' The Keys and Values of one Dictionary enumerate in matching order, which keeps each
            ' column name at the same position as its value.
            Dim names = columns.Keys.ToList()
            ' DBNull becomes Nothing here, and Database.Command maps Nothing back to DBNull, so
            ' both reach the table as NULL.
            Dim values As New List(Of Object)(columns.Values.Select(Function(v) If(TypeOf v Is DBNull, Nothing, v)))
            ' The UserID is added after all column values, so its index equals names.Count, the
            ' number used in the WHERE clause.
            values.Add(userID)
            ' The indexed overload of Select numbers the names from 0, the same positions the
            ' values list uses.
            Dim assignments = names.Select(Function(name, i) name & " = @p" & i)
            Database.Execute("UPDATE Users SET " & String.Join(", ", assignments) & " WHERE UserID = @p" & names.Count, values.ToArray())
        End Sub
    End Class

End Namespace
