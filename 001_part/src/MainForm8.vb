' Keeps references to the form's panel, buttons, check boxes, group boxes, text boxes, labels and
' combo boxes in fields, each reached through a getter and a setter. Every setter for a button,
' check box or combo box first detaches a fixed handler of this form from the control the field
' held, then stores the new reference and attaches the handler to it. This way the handler always
' follows whichever control the field holds at the moment. Setters for the panel, group boxes,
' text boxes and labels only store the reference. Every setter is synchronized on the form
' instance, while the getters read their fields without taking that lock.
Imports System.Runtime.CompilerServices

Partial Friend NotInheritable Class MainForm8

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the field directly, outside the lock the setter takes, so a read running at the same
    ''' moment as a set can see either the old panel or the new one.
    ''' </summary>
    Friend Function GetContentPanel() As Panel
        Return _contentPanel
    End Function

    ''' <summary>
    ''' Synchronized on an instance method locks this form object for the whole call, so two setters
    ''' on the same form never interleave. A panel has no event wired here, so this setter is a
    ''' plain store.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Friend Sub SetContentPanel(value As Panel)
        _contentPanel = value
    End Sub

    ''' <summary>
    ''' Returns the same button instance whose Click is tied to FirstButton_Click. Callers can
    ''' change its text or state through this reference without disturbing the subscription.
    ''' </summary>
    Friend Function GetFirstButton() As Button
        Return _firstButton
    End Function

    ''' <summary>
    ''' Detaching before storing keeps exactly one subscription. Passing button A and then button B
    ''' leaves A with none and B with one. Passing A twice removes the handler and adds it back, so
    ''' A still has one. Without the removal step, the second call would add a second copy and each
    ''' click would run FirstButton_Click twice. Passing Nothing removes the handler from the old
    ''' button and attaches it to nothing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Friend Sub SetFirstButton(value As Button)
        ' A new delegate is built on each call. Delegates compare equal by target and method, so
        ' this fresh instance still matches, and removes, the one attached by an earlier call.
        Dim handler As EventHandler = AddressOf FirstButton_Click
        Dim current As Button = _firstButton
        ' A field that has never held a button is skipped here, so the first call to this setter
        ' only attaches.
        If current IsNot Nothing Then
            RemoveHandler current.Click, handler
        End If
        ' The field changes between the detach and the attach while the form's lock is held, so no
        ' other synchronized setter can run in the middle of the swap.
        _firstButton = value
        ' Reads the field back instead of using value. Nothing in this method changes the field
        ' between these two statements, so both refer to the same button.
        current = _firstButton
        ' When Nothing was passed, the method ends here, with no button stored and
        ' FirstButton_Click attached to none.
        If current IsNot Nothing Then
            AddHandler current.Click, handler
        End If
    End Sub

    ''' <summary>
    ''' Public, unlike the first button's Friend accessors, but the Friend class still keeps it
    ''' inside the assembly.
    ''' </summary>
    Public Function GetSecondButton() As Button
        Return _secondButton
    End Function

    ''' <summary>
    ''' Follows the same detach, store, attach order as the first button, bound to
    ''' SecondButton_Click. If the old button were not detached, clicks on the replaced button would
    ''' still call SecondButton_Click.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSecondButton(value As Button)
        Dim handler As EventHandler = AddressOf SecondButton_Click
        Dim current As Button = _secondButton
        If current IsNot Nothing Then
            RemoveHandler current.Click, handler
        End If
        _secondButton = value
        current = _secondButton
        If current IsNot Nothing Then
            AddHandler current.Click, handler
        End If
    End Sub

    Public Function GetThirdButton() As Button
        Return _thirdButton
    End Function

    ''' <summary>
    ''' Clicks on whatever button is stored here reach ThirdButton_Click. A replaced button that is
    ''' still shown on the form stops calling it once this setter stores a different button.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirdButton(value As Button)
        Dim handler As EventHandler = AddressOf ThirdButton_Click
        Dim current As Button = _thirdButton
        If current IsNot Nothing Then
            RemoveHandler current.Click, handler
        End If
        _thirdButton = value
        current = _thirdButton
        If current IsNot Nothing Then
            AddHandler current.Click, handler
        End If
    End Sub

    ''' <summary>
    ''' Callers reading Checked through this reference see the same control whose changes are sent
    ''' to FirstCheckBox_CheckedChanged.
    ''' </summary>
    Public Function GetFirstCheckBox() As CheckBox
        Return _firstCheckBox
    End Function

    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, whether the user clicks or code sets it.
    ''' Because attaching happens after the store, any change made to the check box before it is
    ''' passed in never reaches FirstCheckBox_CheckedChanged. For example, a box set to True and
    ''' then passed in starts with no handler call, and its next toggle to False produces the first
    ''' call.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFirstCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf FirstCheckBox_CheckedChanged
        Dim current As CheckBox = _firstCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _firstCheckBox = value
        current = _firstCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFirstGroupBox() As GroupBox
        Return _firstGroupBox
    End Function

    ''' <summary>
    ''' Storing a group box does not add it to the form's Controls collection. It only changes which
    ''' object GetFirstGroupBox returns, and no event is wired for it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFirstGroupBox(value As GroupBox)
        _firstGroupBox = value
    End Sub

    Public Function GetSecondCheckBox() As CheckBox
        Return _secondCheckBox
    End Function

    ''' <summary>
    ''' When check box A is swapped for check box B, SecondCheckBox_CheckedChanged is removed from A
    ''' before B is stored. Toggling A afterwards calls nothing here, and toggling B calls the
    ''' handler once.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSecondCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf SecondCheckBox_CheckedChanged
        Dim current As CheckBox = _secondCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _secondCheckBox = value
        current = _secondCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetThirdCheckBox() As CheckBox
        Return _thirdCheckBox
    End Function

    ''' <summary>
    ''' Each setter wires only its own field. If the same check box were passed to both this setter
    ''' and SetSecondCheckBox, one toggle would run both ThirdCheckBox_CheckedChanged and
    ''' SecondCheckBox_CheckedChanged.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirdCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf ThirdCheckBox_CheckedChanged
        Dim current As CheckBox = _thirdCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _thirdCheckBox = value
        current = _thirdCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFourthCheckBox() As CheckBox
        Return _fourthCheckBox
    End Function

    ''' <summary>
    ''' RemoveHandler does nothing when the delegate is not in the event's list. A stored check box
    ''' whose handler was already removed some other way therefore passes through the detach step
    ''' without error.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf FourthCheckBox_CheckedChanged
        Dim current As CheckBox = _fourthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _fourthCheckBox = value
        current = _fourthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFifthCheckBox() As CheckBox
        Return _fifthCheckBox
    End Function

    ''' <summary>
    ''' Passing Nothing leaves FifthCheckBox_CheckedChanged attached to no control. GetFifthCheckBox
    ''' then returns Nothing until another check box is stored.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFifthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf FifthCheckBox_CheckedChanged
        Dim current As CheckBox = _fifthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _fifthCheckBox = value
        current = _fifthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetSixthCheckBox() As CheckBox
        Return _sixthCheckBox
    End Function

    ''' <summary>
    ''' The sixth check box is paired with SixthCheckBox_CheckedChanged and follows the same
    ''' one-subscription rule as the others.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSixthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf SixthCheckBox_CheckedChanged
        Dim current As CheckBox = _sixthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _sixthCheckBox = value
        current = _sixthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetSeventhCheckBox() As CheckBox
        Return _seventhCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSeventhCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf SeventhCheckBox_CheckedChanged
        Dim current As CheckBox = _seventhCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _seventhCheckBox = value
        current = _seventhCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetEighthCheckBox() As CheckBox
        Return _eighthCheckBox
    End Function

    ''' <summary>
    ''' Because the lock is per form instance, two forms of this class can swap their eighth check
    ''' boxes at the same time without waiting on each other.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetEighthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf EighthCheckBox_CheckedChanged
        Dim current As CheckBox = _eighthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _eighthCheckBox = value
        current = _eighthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetSecondGroupBox() As GroupBox
        Return _secondGroupBox
    End Function

    ''' <summary>
    ''' A plain store with no events, like the other group box setters. Replacing the reference does
    ''' not touch any check box setter or handler.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSecondGroupBox(value As GroupBox)
        _secondGroupBox = value
    End Sub

    Public Function GetNinthCheckBox() As CheckBox
        Return _ninthCheckBox
    End Function

    ''' <summary>
    ''' Example: calling SetNinthCheckBox(A), then (B), then (A) leaves A with one subscription and
    ''' B with none. Each call removes the handler from whatever the field held before that call.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetNinthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf NinthCheckBox_CheckedChanged
        Dim current As CheckBox = _ninthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _ninthCheckBox = value
        current = _ninthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTenthCheckBox() As CheckBox
        Return _tenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TenthCheckBox_CheckedChanged
        Dim current As CheckBox = _tenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _tenthCheckBox = value
        current = _tenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetEleventhCheckBox() As CheckBox
        Return _eleventhCheckBox
    End Function

    ''' <summary>
    ''' The handler is chosen by the setter, not by the control. Whichever check box is stored here
    ''' reports to EleventhCheckBox_CheckedChanged, whatever its text or position.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetEleventhCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf EleventhCheckBox_CheckedChanged
        Dim current As CheckBox = _eleventhCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _eleventhCheckBox = value
        current = _eleventhCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwelfthCheckBox() As CheckBox
        Return _twelfthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwelfthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwelfthCheckBox_CheckedChanged
        Dim current As CheckBox = _twelfthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twelfthCheckBox = value
        current = _twelfthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetThirteenthCheckBox() As CheckBox
        Return _thirteenthCheckBox
    End Function

    ''' <summary>
    ''' The detach reads the field before it is overwritten, which is why the old reference is
    ''' copied into current first.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirteenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf ThirteenthCheckBox_CheckedChanged
        Dim current As CheckBox = _thirteenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _thirteenthCheckBox = value
        current = _thirteenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFourteenthCheckBox() As CheckBox
        Return _fourteenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourteenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf FourteenthCheckBox_CheckedChanged
        Dim current As CheckBox = _fourteenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _fourteenthCheckBox = value
        current = _fourteenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFifteenthCheckBox() As CheckBox
        Return _fifteenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFifteenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf FifteenthCheckBox_CheckedChanged
        Dim current As CheckBox = _fifteenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _fifteenthCheckBox = value
        current = _fifteenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetSixteenthCheckBox() As CheckBox
        Return _sixteenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSixteenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf SixteenthCheckBox_CheckedChanged
        Dim current As CheckBox = _sixteenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _sixteenthCheckBox = value
        current = _sixteenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetSeventeenthCheckBox() As CheckBox
        Return _seventeenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSeventeenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf SeventeenthCheckBox_CheckedChanged
        Dim current As CheckBox = _seventeenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _seventeenthCheckBox = value
        current = _seventeenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetEighteenthCheckBox() As CheckBox
        Return _eighteenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetEighteenthCheckBox(value As CheckBox)
        ' The Me qualifier makes no difference here, because AddressOf without it in the other
        ' setters also binds to this form instance.
        Dim handler As EventHandler = AddressOf Me.EighteenthCheckBox_CheckedChanged
        Dim current As CheckBox = _eighteenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _eighteenthCheckBox = value
        current = _eighteenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetNineteenthCheckBox() As CheckBox
        Return _nineteenthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetNineteenthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf NineteenthCheckBox_CheckedChanged
        Dim current As CheckBox = _nineteenthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _nineteenthCheckBox = value
        current = _nineteenthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentiethCheckBox() As CheckBox
        Return _twentiethCheckBox
    End Function

    ''' <summary>
    ''' Same detach, store, attach order, tied to TwentiethCheckBox_CheckedChanged.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentiethCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentiethCheckBox_CheckedChanged
        Dim current As CheckBox = _twentiethCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentiethCheckBox = value
        current = _twentiethCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetThirdGroupBox() As GroupBox
        Return _thirdGroupBox
    End Function

    ''' <summary>
    ''' No handler is involved here. Concurrent setters are still serialized by the form lock, even
    ''' though this one only stores.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirdGroupBox(value As GroupBox)
        _thirdGroupBox = value
    End Sub

    Public Function GetTwentyFirstCheckBox() As CheckBox
        Return _twentyFirstCheckBox
    End Function

    ''' <summary>
    ''' Wires TwentyFirstCheckBox_CheckedChanged. Passing the check box that is already stored
    ''' removes the handler and adds it back, leaving a single subscription.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentyFirstCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentyFirstCheckBox_CheckedChanged
        Dim current As CheckBox = _twentyFirstCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentyFirstCheckBox = value
        current = _twentyFirstCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentySecondCheckBox() As CheckBox
        Return _twentySecondCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentySecondCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentySecondCheckBox_CheckedChanged
        Dim current As CheckBox = _twentySecondCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentySecondCheckBox = value
        current = _twentySecondCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentyThirdCheckBox() As CheckBox
        Return _twentyThirdCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentyThirdCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentyThirdCheckBox_CheckedChanged
        Dim current As CheckBox = _twentyThirdCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentyThirdCheckBox = value
        current = _twentyThirdCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentyFourthCheckBox() As CheckBox
        Return _twentyFourthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentyFourthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentyFourthCheckBox_CheckedChanged
        Dim current As CheckBox = _twentyFourthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentyFourthCheckBox = value
        current = _twentyFourthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFourthGroupBox() As GroupBox
        Return _fourthGroupBox
    End Function

    ''' <summary>
    ''' Stores the reference only, with no effect on event wiring.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourthGroupBox(value As GroupBox)
        _fourthGroupBox = value
    End Sub

    Public Function GetTwentyFifthCheckBox() As CheckBox
        Return _twentyFifthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentyFifthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentyFifthCheckBox_CheckedChanged
        Dim current As CheckBox = _twentyFifthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentyFifthCheckBox = value
        current = _twentyFifthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentySixthCheckBox() As CheckBox
        Return _twentySixthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentySixthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentySixthCheckBox_CheckedChanged
        Dim current As CheckBox = _twentySixthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentySixthCheckBox = value
        current = _twentySixthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentySeventhCheckBox() As CheckBox
        Return _twentySeventhCheckBox
    End Function

    ''' <summary>
    ''' A toggle that happens on another control during this call is unaffected, because only this
    ''' field's old and new check boxes gain or lose TwentySeventhCheckBox_CheckedChanged.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentySeventhCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentySeventhCheckBox_CheckedChanged
        Dim current As CheckBox = _twentySeventhCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentySeventhCheckBox = value
        current = _twentySeventhCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetFifthGroupBox() As GroupBox
        Return _fifthGroupBox
    End Function

    ''' <summary>
    ''' Plain store, so swapping this group box leaves every check box subscription as it was.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFifthGroupBox(value As GroupBox)
        _fifthGroupBox = value
    End Sub

    Public Function GetTwentyEighthCheckBox() As CheckBox
        Return _twentyEighthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentyEighthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentyEighthCheckBox_CheckedChanged
        Dim current As CheckBox = _twentyEighthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentyEighthCheckBox = value
        current = _twentyEighthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetTwentyNinthCheckBox() As CheckBox
        Return _twentyNinthCheckBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetTwentyNinthCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf TwentyNinthCheckBox_CheckedChanged
        Dim current As CheckBox = _twentyNinthCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _twentyNinthCheckBox = value
        current = _twentyNinthCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetThirtiethCheckBox() As CheckBox
        Return _thirtiethCheckBox
    End Function

    ''' <summary>
    ''' The last of the thirty check box setters. Every one of them pairs exactly one field with
    ''' exactly one CheckedChanged handler.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirtiethCheckBox(value As CheckBox)
        Dim handler As EventHandler = AddressOf ThirtiethCheckBox_CheckedChanged
        Dim current As CheckBox = _thirtiethCheckBox
        If current IsNot Nothing Then
            RemoveHandler current.CheckedChanged, handler
        End If
        _thirtiethCheckBox = value
        current = _thirtiethCheckBox
        If current IsNot Nothing Then
            AddHandler current.CheckedChanged, handler
        End If
    End Sub

    Public Function GetSixthGroupBox() As GroupBox
        Return _sixthGroupBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSixthGroupBox(value As GroupBox)
        _sixthGroupBox = value
    End Sub

    Public Function GetFirstTextBox() As TextBox
        Return _firstTextBox
    End Function

    ''' <summary>
    ''' Nothing here listens for text changes. Storing a different text box only changes what
    ''' GetFirstTextBox returns to its callers.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFirstTextBox(value As TextBox)
        _firstTextBox = value
    End Sub

    Public Function GetSecondTextBox() As TextBox
        Return _secondTextBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSecondTextBox(value As TextBox)
        _secondTextBox = value
    End Sub

    Public Function GetThirdTextBox() As TextBox
        Return _thirdTextBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirdTextBox(value As TextBox)
        _thirdTextBox = value
    End Sub

    Public Function GetFourthTextBox() As TextBox
        Return _fourthTextBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourthTextBox(value As TextBox)
        _fourthTextBox = value
    End Sub

    Public Function GetFifthTextBox() As TextBox
        Return _fifthTextBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFifthTextBox(value As TextBox)
        _fifthTextBox = value
    End Sub

    Public Function GetFirstLabel() As Label
        Return _firstLabel
    End Function

    ''' <summary>
    ''' Labels carry no events here. Swapping the label only redirects what GetFirstLabel returns,
    ''' and the lock again serializes it with the other setters.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFirstLabel(value As Label)
        _firstLabel = value
    End Sub

    Public Function GetSecondLabel() As Label
        Return _secondLabel
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSecondLabel(value As Label)
        _secondLabel = value
    End Sub

    Public Function GetThirdLabel() As Label
        Return _thirdLabel
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirdLabel(value As Label)
        _thirdLabel = value
    End Sub

    Public Function GetFourthLabel() As Label
        Return _fourthLabel
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourthLabel(value As Label)
        _fourthLabel = value
    End Sub

    Public Function GetFifthLabel() As Label
        Return _fifthLabel
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFifthLabel(value As Label)
        _fifthLabel = value
    End Sub

    Public Function GetSeventhGroupBox() As GroupBox
        Return _seventhGroupBox
    End Function

    ''' <summary>
    ''' Plain store. This is the last group box setter.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSeventhGroupBox(value As GroupBox)
        _seventhGroupBox = value
    End Sub

    Public Function GetFirstComboBox() As ComboBox
        Return _firstComboBox
    End Function

    ''' <summary>
    ''' SelectedIndexChanged fires when the selection changes, whether the user picks an item or
    ''' code sets SelectedIndex. Once a combo box is stored here, both kinds of change reach
    ''' FirstComboBox_SelectedIndexChanged. Changes made before it is passed in are not seen,
    ''' because the handler is attached only after the store.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFirstComboBox(value As ComboBox)
        Dim handler As EventHandler = AddressOf FirstComboBox_SelectedIndexChanged
        Dim current As ComboBox = _firstComboBox
        If current IsNot Nothing Then
            RemoveHandler current.SelectedIndexChanged, handler
        End If
        _firstComboBox = value
        current = _firstComboBox
        If current IsNot Nothing Then
            AddHandler current.SelectedIndexChanged, handler
        End If
    End Sub

    Public Function GetSecondComboBox() As ComboBox
        Return _secondComboBox
    End Function

    ''' <summary>
    ''' Same swap order as the first combo box, bound to SecondComboBox_SelectedIndexChanged. The
    ''' replaced combo box keeps its items but no longer notifies this form.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetSecondComboBox(value As ComboBox)
        Dim handler As EventHandler = AddressOf SecondComboBox_SelectedIndexChanged
        Dim current As ComboBox = _secondComboBox
        If current IsNot Nothing Then
            RemoveHandler current.SelectedIndexChanged, handler
        End If
        _secondComboBox = value
        current = _secondComboBox
        If current IsNot Nothing Then
            AddHandler current.SelectedIndexChanged, handler
        End If
    End Sub

    Public Function GetThirdComboBox() As ComboBox
        Return _thirdComboBox
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetThirdComboBox(value As ComboBox)
        Dim handler As EventHandler = AddressOf ThirdComboBox_SelectedIndexChanged
        Dim current As ComboBox = _thirdComboBox
        If current IsNot Nothing Then
            RemoveHandler current.SelectedIndexChanged, handler
        End If
        _thirdComboBox = value
        current = _thirdComboBox
        If current IsNot Nothing Then
            AddHandler current.SelectedIndexChanged, handler
        End If
    End Sub

    Public Function GetFourthComboBox() As ComboBox
        Return _fourthComboBox
    End Function

    ''' <summary>
    ''' Passing Nothing detaches FourthComboBox_SelectedIndexChanged and leaves the field empty.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourthComboBox(value As ComboBox)
        Dim handler As EventHandler = AddressOf FourthComboBox_SelectedIndexChanged
        Dim current As ComboBox = _fourthComboBox
        If current IsNot Nothing Then
            RemoveHandler current.SelectedIndexChanged, handler
        End If
        _fourthComboBox = value
        current = _fourthComboBox
        If current IsNot Nothing Then
            AddHandler current.SelectedIndexChanged, handler
        End If
    End Sub

    Public Function GetFifthComboBox() As ComboBox
        Return _fifthComboBox
    End Function

    ''' <summary>
    ''' The fifth combo box follows the same single-subscription rule, tied to
    ''' FifthComboBox_SelectedIndexChanged.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFifthComboBox(value As ComboBox)
        Dim handler As EventHandler = AddressOf FifthComboBox_SelectedIndexChanged
        Dim current As ComboBox = _fifthComboBox
        If current IsNot Nothing Then
            RemoveHandler current.SelectedIndexChanged, handler
        End If
        _fifthComboBox = value
        current = _fifthComboBox
        If current IsNot Nothing Then
            AddHandler current.SelectedIndexChanged, handler
        End If
    End Sub

    Public Function GetFourthButton() As Button
        Return _fourthButton
    End Function

    ''' <summary>
    ''' Reuses the button pattern with FourthButton_Click. Clicks on the previous fourth button stop
    ''' reaching the handler as soon as a different button is stored.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)>
    Public Sub SetFourthButton(value As Button)
        Dim handler As EventHandler = AddressOf FourthButton_Click
        Dim current As Button = _fourthButton
        If current IsNot Nothing Then
            RemoveHandler current.Click, handler
        End If
        _fourthButton = value
        current = _fourthButton
        If current IsNot Nothing Then
            AddHandler current.Click, handler
        End If
    End Sub

    ''' <summary>
    ''' Returns the fifth button reference as it is stored. None of the setters here attaches a
    ''' Click handler to it.
    ''' </summary>
    Public Function GetFifthButton() As Button
        Return _fifthButton
    End Function

End Class
