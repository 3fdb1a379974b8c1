Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Entry that names ScramblePadPin as a control to re-render. ControlID is a plain string
    ''' matched against the IDs of controls on the page, so renaming that control in markup means
    ''' changing this string too. Inline render mode makes the update panel that wraps the control a
    ''' span instead of a div. Without it, a refreshed control could break onto its own line in the
    ''' surrounding table layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ScramblePadPin"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' SeparatePassword is refreshed in the same response as the PIN controls of this group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "SeparatePassword"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' The email button for the scramble-pad PIN is refreshed along with the PIN itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "EmailScramblePadPinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' ClearPinButton appears in its own refresh list, so the button's own state can change in the
    ''' same asynchronous response that clears the PIN.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearPinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the ClearPinButton refresh list with five entries. The first comes from
    ''' __BuildControl__control48; the other four come from the builders just above, in the order
    ''' they are written. The collection keeps insertion order, so this is also the order of the
    ''' entries in the setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control48()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control49()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control50()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control51()
        __ctrl.Add(item4)
        Dim item5 As AjaxUpdatedControl = __BuildControl__control52()
        __ctrl.Add(item5)
    End Sub

    ''' <summary>
    ''' Ties ClearPinButton to its refresh list. A postback from that button is sent as an AJAX
    ''' request, and only the controls named in UpdatedControls are re-rendered in the response. The
    ''' list is filled in place through the setting's own UpdatedControls property, after
    ''' AjaxControlID is set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "ClearPinButton"
        __BuildControl__control47(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' First of four entries in the mobile-PIN group. GenerateMobilePinButton, EmailMobilePinButton
    ''' and ClearMobilePinButton each refresh the same four controls: GenerateMobilePinButton,
    ''' MobileAccessPin, EmailMobilePinButton and ClearMobilePinButton. Any button in the group
    ''' therefore re-renders the PIN field together with all three buttons, and a control added to
    ''' the group has to be added to all three lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "GenerateMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ' MobileAccessPin is the only control in the mobile-PIN group that is not one of the three
        ' buttons.
        ctrl.ControlID = "MobileAccessPin"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "EmailMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the GenerateMobilePinButton list with its four entries, buttons and PIN field in the
    ''' order written above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control55()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control56()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control57()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control58()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Setting for GenerateMobilePinButton. Its own ID is in the list it refreshes, as in every
    ''' setting in this file.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "GenerateMobilePinButton"
        __BuildControl__control54(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Start of the second copy of the mobile-PIN list, this time for EmailMobilePinButton. Each
    ''' setting builds fresh AjaxUpdatedControl objects instead of reusing those made for the
    ''' previous setting. The three lists are independent objects, so editing only one of them makes
    ''' the buttons behave differently.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "GenerateMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "MobileAccessPin"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "EmailMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' Same four entries in the same order as the GenerateMobilePinButton list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control61()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control62()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control63()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control64()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Setting for EmailMobilePinButton, which refreshes the same four controls as its two sibling
    ''' buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "EmailMobilePinButton"
        __BuildControl__control60(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Start of the third copy of the mobile-PIN list, for ClearMobilePinButton.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "GenerateMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "MobileAccessPin"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "EmailMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearMobilePinButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control67()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control68()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control69()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control70()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Setting for ClearMobilePinButton, the last of the three mobile-PIN settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "ClearMobilePinButton"
        __BuildControl__control66(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' First of five entries in the OTP-secret group. ShowOTPSecretButton, GenerateOTPSecretButton
    ''' and ClearOTPSecretButton each refresh all three buttons plus OTPSecretKey and OTPBarcode.
    ''' Whichever button is pressed, the key text and the barcode are re-rendered in the same
    ''' response and stay consistent with each other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ShowOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "GenerateOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPSecretKey"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPBarcode"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the ShowOTPSecretButton list in this order: Show, Clear, Generate, key, barcode.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control73()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control74()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control75()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control76()
        __ctrl.Add(item4)
        Dim item5 As AjaxUpdatedControl = __BuildControl__control77()
        __ctrl.Add(item5)
    End Sub

    ''' <summary>
    ''' Setting for ShowOTPSecretButton.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "ShowOTPSecretButton"
        __BuildControl__control72(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Start of the second copy of the OTP-secret list, for GenerateOTPSecretButton, built from new
    ''' instances.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ShowOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "GenerateOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPSecretKey"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPBarcode"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control79(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control80()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control81()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control82()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control83()
        __ctrl.Add(item4)
        Dim item5 As AjaxUpdatedControl = __BuildControl__control84()
        __ctrl.Add(item5)
    End Sub

    ''' <summary>
    ''' Setting for GenerateOTPSecretButton, with the same five controls as the Show setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "GenerateOTPSecretButton"
        __BuildControl__control79(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Start of the third copy of the OTP-secret list, for ClearOTPSecretButton.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ShowOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "ClearOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "GenerateOTPSecretButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPSecretKey"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPBarcode"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control87()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control88()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control89()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control90()
        __ctrl.Add(item4)
        Dim item5 As AjaxUpdatedControl = __BuildControl__control91()
        __ctrl.Add(item5)
    End Sub

    ''' <summary>
    ''' Setting for ClearOTPSecretButton. A control added to the OTP-secret group must go into this
    ''' list and the two lists before it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "ClearOTPSecretButton"
        __BuildControl__control86(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Entries for the OTPType setting. A change to OTPType refreshes OTPType itself plus
    ''' TOTPTimeStep, TOTPClockDrift, HOTPUserCounter and HOTPOTPDigits, so the time-based and
    ''' counter-based fields are redrawn together in one request. The OTP-secret buttons, key and
    ''' barcode are not in this list and keep their rendered state.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "OTPType"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "TOTPTimeStep"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "TOTPClockDrift"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "HOTPUserCounter"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "HOTPOTPDigits"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the OTPType list with five entries, in the order given in the builders above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control93(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim item1 As AjaxUpdatedControl = __BuildControl__control94()
        __ctrl.Add(item1)
        Dim item2 As AjaxUpdatedControl = __BuildControl__control95()
        __ctrl.Add(item2)
        Dim item3 As AjaxUpdatedControl = __BuildControl__control96()
        __ctrl.Add(item3)
        Dim item4 As AjaxUpdatedControl = __BuildControl__control97()
        __ctrl.Add(item4)
        Dim item5 As AjaxUpdatedControl = __BuildControl__control98()
        __ctrl.Add(item5)
    End Sub

    ''' <summary>
    ''' OTPType is the only initiator in this file that is not a button. This setting takes effect
    ''' only when OTPType actually posts back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As AjaxSetting
        Dim setting As AjaxSetting = New AjaxSetting()
        setting.AjaxControlID = "OTPType"
        __BuildControl__control93(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Fills the manager's settings collection with fourteen settings, in this order: 10, 14, 18,
    ''' 25, 32, 39, 46, 53, 59, 65, 71, 78, 85, 92. The last eight are the ClearPinButton setting,
    ''' the three mobile-PIN buttons, the three OTP-secret buttons and OTPType, all built above.
    ''' Each setting is fully populated before it is added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting10 As AjaxSetting = __BuildControl__control10()
        __ctrl.Add(setting10)
        ' These five variables are declared together and assigned further down. That has the same
        ' effect as declaring each one at its assignment; the Add calls alone decide each
        ' setting's position in the collection.
        Dim setting65, setting71, setting78, setting85, setting92 As AjaxSetting
        Dim setting14 As AjaxSetting = __BuildControl__control14()
        __ctrl.Add(setting14)
        Dim setting18 As AjaxSetting = __BuildControl__control18()
        __ctrl.Add(setting18)
        Dim setting25 As AjaxSetting = __BuildControl__control25()
        __ctrl.Add(setting25)
        Dim setting32 As AjaxSetting = __BuildControl__control32()
        __ctrl.Add(setting32)
        Dim setting39 As AjaxSetting = __BuildControl__control39()
        __ctrl.Add(setting39)
        Dim setting46 As AjaxSetting = __BuildControl__control46()
        __ctrl.Add(setting46)
        Dim setting53 As AjaxSetting = __BuildControl__control53()
        __ctrl.Add(setting53)
        Dim setting59 As AjaxSetting = __BuildControl__control59()
        __ctrl.Add(setting59)
        setting65 = __BuildControl__control65()
        __ctrl.Add(setting65)
        setting71 = __BuildControl__control71()
        __ctrl.Add(setting71)
        setting78 = __BuildControl__control78()
        __ctrl.Add(setting78)
        setting85 = __BuildControl__control85()
        __ctrl.Add(setting85)
        setting92 = __BuildControl__control92()
        __ctrl.Add(setting92)
    End Sub

    ''' <summary>
    ''' Builds RadAjaxManager1 and stores it in the page field before configuring it. The order is:
    ''' skin, then ID, then AsyncPostBackTimeout passed through IAttributeAccessor as the string
    ''' 3600, then the settings. The settings are added in place to manager.AjaxSettings, so the
    ''' manager it returns already carries all fourteen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim manager As RadAjaxManager = New RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        DirectCast(manager, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control9(manager.AjaxSettings)
        Dim target As admin_users_edit_aspx = Me
        ' Dim traceData(4) sets an upper bound of 4, which gives five slots (0 to 4). That is the
        ' same shape as the five-element arrays written inline for the other controls. The numbers
        ' are set element by element here but follow the same layout.
        Dim traceData(4) As Object
        traceData(0) = manager
        traceData(1) = Nothing
        traceData(2) = 1860
        traceData(3) = 9256
        traceData(4) = False
        target.__PageInspector_SetTraceData(traceData)
        Return manager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As System.Web.UI.LiteralControl
        ' Opens the outerPageContainer div. Its closing tag belongs to later markup in the page,
        ' so the two must be kept in step when the layout changes.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Dim target As admin_users_edit_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 11116
        traceData(3) = 74
        traceData(4) = True
        target.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl
        ' Opens three nested divs in one literal: innerPageContainer with overflow: visible, then
        ' paddingContainer, then title. All three are closed by later literals in the page.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Dim target As admin_users_edit_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 11290
        traceData(3) = 189
        traceData(4) = True
        target.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function
End Class
End Namespace
