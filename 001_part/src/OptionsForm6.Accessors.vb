''' <summary>
''' The accessors that OptionsForm6.Designer.vb calls, each over a field declared in OptionsForm6.vb
''' or OptionsForm6.Controls.vb, and the connection helpers that OptionsForm6.Handlers.vb calls. The
''' fields are WithEvents, so a setter's assignment also moves the handlers that
''' OptionsForm6.Handlers.vb ties to them with Handles clauses from the old control to the new one.
''' </summary>
Partial Friend NotInheritable Class OptionsForm6

    ''' <summary>
    ''' Each getter returns exactly the field its same-named setter writes, so a pair such as
    ''' GetPrimaryGroup and SetPrimaryGroup always reads and writes one field. The number in names
    ''' like GetButton2 or GetCheckBox44 does not match the field's name, so look up the field here
    ''' before changing a call.
    ''' </summary>
    Friend Function GetPrimaryGroup() As GroupBox
        Return PrimaryGroup
    End Function

    ''' <summary>
    ''' Assigning the field does not touch any Controls collection. A replacement control set
    ''' through any setter here must also be added to its parent by the caller, and the old one
    ''' stays on the form until it is removed.
    ''' </summary>
    Friend Sub SetPrimaryGroup(value As GroupBox)
        PrimaryGroup = value
    End Sub

    ''' <summary>
    ''' Returns BrowseButton, whose Click runs BrowseFile, the file picker that writes into
    ''' SecondaryTextBox.
    ''' </summary>
    Friend Function GetPrimaryButton() As Button
        Return BrowseButton
    End Function

    ''' <summary>
    ''' Passing Nothing leaves BrowseFile tied to no button, because the WithEvents field then has
    ''' nothing to attach the handler to.
    ''' </summary>
    Friend Sub SetPrimaryButton(value As Button)
        BrowseButton = value
    End Sub

    Friend Function GetPrimaryTextBox() As TextBox
        Return PrimaryTextBox
    End Function

    Friend Sub SetPrimaryTextBox(value As TextBox)
        PrimaryTextBox = value
    End Sub

    ''' <summary>
    ''' BrowseFile reads this getter at click time and writes the trimmed path into whatever box it
    ''' returns then. After a swap, the old box keeps its last text and the new box gets the next
    ''' path.
    ''' </summary>
    Friend Function GetSecondaryTextBox() As TextBox
        Return SecondaryTextBox
    End Function

    Friend Sub SetSecondaryTextBox(value As TextBox)
        SecondaryTextBox = value
    End Sub

    Friend Function GetPrimaryLabel() As Label
        Return PrimaryLabel
    End Function

    Friend Sub SetPrimaryLabel(value As Label)
        PrimaryLabel = value
    End Sub

    Friend Function GetSecondaryGroup() As GroupBox
        Return SecondaryGroup
    End Function

    Friend Sub SetSecondaryGroup(value As GroupBox)
        SecondaryGroup = value
    End Sub

    Friend Function GetPrimaryRadio() As RadioButton
        Return PrimaryRadio
    End Function

    Friend Sub SetPrimaryRadio(value As RadioButton)
        PrimaryRadio = value
    End Sub

    Friend Function GetSecondaryRadio() As RadioButton
        Return SecondaryRadio
    End Function

    Friend Sub SetSecondaryRadio(value As RadioButton)
        SecondaryRadio = value
    End Sub

    Friend Function GetThirdTextBox() As TextBox
        Return ThirdTextBox
    End Function

    Friend Sub SetThirdTextBox(value As TextBox)
        ThirdTextBox = value
    End Sub

    Friend Function GetThirdLabel() As Label
        Return ThirdLabel
    End Function

    Friend Sub SetThirdLabel(value As Label)
        ThirdLabel = value
    End Sub

    Friend Function GetFourthLabel() As Label
        Return FourthLabel
    End Function

    Friend Sub SetFourthLabel(value As Label)
        FourthLabel = value
    End Sub

    Friend Function GetFifthLabel() As Label
        Return FifthLabel
    End Function

    Friend Sub SetFifthLabel(value As Label)
        FifthLabel = value
    End Sub

    Friend Function GetSixthLabel() As Label
        Return SixthLabel
    End Function

    Friend Sub SetSixthLabel(value As Label)
        SixthLabel = value
    End Sub

    Friend Function GetPanel1() As Panel
        Return ButtonPanel
    End Function

    Friend Sub SetPanel1(value As Panel)
        ButtonPanel = value
    End Sub

    ''' <summary>
    ''' Returns CloseButton, whose Click runs CancelClick. That handler closes the form without
    ''' touching the connection, unlike the reset button.
    ''' </summary>
    Friend Function GetButton2() As Button
        Return CloseButton
    End Function

    Friend Sub SetButton2(value As Button)
        CloseButton = value
    End Sub

    Friend Function GetButton3() As Button
        Return ConnectButton
    End Function

    Friend Sub SetButton3(value As Button)
        ConnectButton = value
    End Sub

    ''' <summary>
    ''' Returns ResetButton, whose Click runs ResetAndClose, and that handler hides this same button
    ''' through GetButton4 before closing the form.
    ''' </summary>
    Friend Function GetButton4() As Button
        Return ResetButton
    End Function

    ''' <summary>
    ''' ResetAndClose reads GetButton4 and GetCheckBox46 only after BeforeDisconnect,
    ''' _dbConnection.Close and AfterDisconnect have run. If either field is Nothing, a reset click
    ''' throws NullReferenceException with the connection already closed and the form still open.
    ''' </summary>
    Friend Sub SetButton4(value As Button)
        ResetButton = value
    End Sub

    Friend Function GetCheckBox5() As CheckBox
        Return EnableCheckBox
    End Function

    Friend Sub SetCheckBox5(value As CheckBox)
        EnableCheckBox = value
    End Sub

    Friend Function GetGroupBox6() As GroupBox
        Return OptionsGroup
    End Function

    Friend Sub SetGroupBox6(value As GroupBox)
        OptionsGroup = value
    End Sub

    Friend Function GetTextBox7() As TextBox
        Return OptionTextBoxOne
    End Function

    Friend Sub SetTextBox7(value As TextBox)
        OptionTextBoxOne = value
    End Sub

    Friend Function GetTextBox8() As TextBox
        Return OptionTextBoxTwo
    End Function

    Friend Sub SetTextBox8(value As TextBox)
        OptionTextBoxTwo = value
    End Sub

    Friend Function GetTextBox9() As TextBox
        Return OptionTextBoxThree
    End Function

    Friend Sub SetTextBox9(value As TextBox)
        OptionTextBoxThree = value
    End Sub

    Friend Function GetLabel10() As Label
        Return OptionLabelOne
    End Function

    Friend Sub SetLabel10(value As Label)
        OptionLabelOne = value
    End Sub

    Friend Function GetLabel11() As Label
        Return OptionLabelTwo
    End Function

    Friend Sub SetLabel11(value As Label)
        OptionLabelTwo = value
    End Sub

    Friend Function GetLabel12() As Label
        Return OptionLabelThree
    End Function

    Friend Sub SetLabel12(value As Label)
        OptionLabelThree = value
    End Sub

    Friend Function GetGroupBox13() As GroupBox
        Return FlagsGroup
    End Function

    Friend Sub SetGroupBox13(value As GroupBox)
        FlagsGroup = value
    End Sub

    Friend Function GetCheckBox14() As CheckBox
        Return FlagCheckBoxOne
    End Function

    Friend Sub SetCheckBox14(value As CheckBox)
        FlagCheckBoxOne = value
    End Sub

    Friend Function GetCheckBox15() As CheckBox
        Return FlagCheckBoxTwo
    End Function

    Friend Sub SetCheckBox15(value As CheckBox)
        FlagCheckBoxTwo = value
    End Sub

    Friend Function GetCheckBox16() As CheckBox
        Return FlagCheckBoxThree
    End Function

    Friend Sub SetCheckBox16(value As CheckBox)
        FlagCheckBoxThree = value
    End Sub

    Friend Function GetCheckBox17() As CheckBox
        Return FlagCheckBoxFour
    End Function

    Friend Sub SetCheckBox17(value As CheckBox)
        FlagCheckBoxFour = value
    End Sub

    Friend Function GetCheckBox18() As CheckBox
        Return FlagCheckBoxFive
    End Function

    Friend Sub SetCheckBox18(value As CheckBox)
        FlagCheckBoxFive = value
    End Sub

    Friend Function GetCheckBox19() As CheckBox
        Return FlagCheckBoxSix
    End Function

    Friend Sub SetCheckBox19(value As CheckBox)
        FlagCheckBoxSix = value
    End Sub

    Friend Function GetCheckBox20() As CheckBox
        Return FlagCheckBoxSeven
    End Function

    Friend Sub SetCheckBox20(value As CheckBox)
        FlagCheckBoxSeven = value
    End Sub

    Friend Function GetGroupBox21() As GroupBox
        Return ExtrasGroup
    End Function

    Friend Sub SetGroupBox21(value As GroupBox)
        ExtrasGroup = value
    End Sub

    Friend Function GetCheckBox22() As CheckBox
        Return ExtraCheckBoxOne
    End Function

    Friend Sub SetCheckBox22(value As CheckBox)
        ExtraCheckBoxOne = value
    End Sub

    Friend Function GetCheckBox23() As CheckBox
        Return ExtraCheckBoxTwo
    End Function

    Friend Sub SetCheckBox23(value As CheckBox)
        ExtraCheckBoxTwo = value
    End Sub

    Friend Function GetCheckBox24() As CheckBox
        Return ExtraCheckBoxThree
    End Function

    Friend Sub SetCheckBox24(value As CheckBox)
        ExtraCheckBoxThree = value
    End Sub

    Friend Function GetCheckBox25() As CheckBox
        Return ExtraCheckBoxFour
    End Function

    Friend Sub SetCheckBox25(value As CheckBox)
        ExtraCheckBoxFour = value
    End Sub

    Friend Function GetCheckBox26() As CheckBox
        Return ExtraCheckBoxFive
    End Function

    Friend Sub SetCheckBox26(value As CheckBox)
        ExtraCheckBoxFive = value
    End Sub

    Friend Function GetCheckBox27() As CheckBox
        Return ExtraCheckBoxSix
    End Function

    Friend Sub SetCheckBox27(value As CheckBox)
        ExtraCheckBoxSix = value
    End Sub

    Friend Function GetCheckBox28() As CheckBox
        Return ExtraCheckBoxSeven
    End Function

    Friend Sub SetCheckBox28(value As CheckBox)
        ExtraCheckBoxSeven = value
    End Sub

    Friend Function GetCheckBox29() As CheckBox
        Return ExtraCheckBoxEight
    End Function

    Friend Sub SetCheckBox29(value As CheckBox)
        ExtraCheckBoxEight = value
    End Sub

    Friend Function GetCheckBox30() As CheckBox
        Return ExtraCheckBoxNine
    End Function

    Friend Sub SetCheckBox30(value As CheckBox)
        ExtraCheckBoxNine = value
    End Sub

    Friend Function GetCheckBox31() As CheckBox
        Return ExtraCheckBoxTen
    End Function

    Friend Sub SetCheckBox31(value As CheckBox)
        ExtraCheckBoxTen = value
    End Sub

    Friend Function GetCheckBox32() As CheckBox
        Return ExtraCheckBoxEleven
    End Function

    Friend Sub SetCheckBox32(value As CheckBox)
        ExtraCheckBoxEleven = value
    End Sub

    Friend Function GetCheckBox33() As CheckBox
        Return ExtraCheckBoxTwelve
    End Function

    Friend Sub SetCheckBox33(value As CheckBox)
        ExtraCheckBoxTwelve = value
    End Sub

    Friend Function GetGroupBox34() As GroupBox
        Return ModesGroup
    End Function

    Friend Sub SetGroupBox34(value As GroupBox)
        ModesGroup = value
    End Sub

    Friend Function GetCheckBox35() As CheckBox
        Return ModeCheckBoxOne
    End Function

    Friend Sub SetCheckBox35(value As CheckBox)
        ModeCheckBoxOne = value
    End Sub

    Friend Function GetCheckBox36() As CheckBox
        Return ModeCheckBoxTwo
    End Function

    Friend Sub SetCheckBox36(value As CheckBox)
        ModeCheckBoxTwo = value
    End Sub

    Friend Function GetCheckBox37() As CheckBox
        Return ModeCheckBoxThree
    End Function

    Friend Sub SetCheckBox37(value As CheckBox)
        ModeCheckBoxThree = value
    End Sub

    Friend Function GetCheckBox38() As CheckBox
        Return ModeCheckBoxFour
    End Function

    Friend Sub SetCheckBox38(value As CheckBox)
        ModeCheckBoxFour = value
    End Sub

    Friend Function GetGroupBox39() As GroupBox
        Return FiltersGroup
    End Function

    Friend Sub SetGroupBox39(value As GroupBox)
        FiltersGroup = value
    End Sub

    Friend Function GetCheckBox40() As CheckBox
        Return FilterCheckBoxOne
    End Function

    Friend Sub SetCheckBox40(value As CheckBox)
        FilterCheckBoxOne = value
    End Sub

    Friend Function GetCheckBox41() As CheckBox
        Return FilterCheckBoxTwo
    End Function

    Friend Sub SetCheckBox41(value As CheckBox)
        FilterCheckBoxTwo = value
    End Sub

    Friend Function GetCheckBox42() As CheckBox
        Return FilterCheckBoxThree
    End Function

    Friend Sub SetCheckBox42(value As CheckBox)
        FilterCheckBoxThree = value
    End Sub

    Friend Function GetGroupBox43() As GroupBox
        Return LayoutGroup
    End Function

    Friend Sub SetGroupBox43(value As GroupBox)
        LayoutGroup = value
    End Sub

    ''' <summary>
    ''' Returns LayoutCheckBoxOne, whose Click runs ValidateFirstCheckBox. That handler reads
    ''' Checked through this getter rather than through its sender, so after a swap it reads
    ''' whichever box was set last.
    ''' </summary>
    Friend Function GetCheckBox44() As CheckBox
        Return LayoutCheckBoxOne
    End Function

    Friend Sub SetCheckBox44(value As CheckBox)
        LayoutCheckBoxOne = value
    End Sub

    ''' <summary>
    ''' Returns LayoutCheckBoxTwo, whose Click runs StartAlarmsIfStopped. That handler never reads
    ''' this box's Checked state.
    ''' </summary>
    Friend Function GetCheckBox45() As CheckBox
        Return LayoutCheckBoxTwo
    End Function

    Friend Sub SetCheckBox45(value As CheckBox)
        LayoutCheckBoxTwo = value
    End Sub

    ''' <summary>
    ''' Returns LayoutCheckBoxThree. ValidateSecondCheckBox reads its Checked state on each click,
    ''' and ResetAndClose unchecks it before closing the form.
    ''' </summary>
    Friend Function GetCheckBox46() As CheckBox
        Return LayoutCheckBoxThree
    End Function

    Friend Sub SetCheckBox46(value As CheckBox)
        LayoutCheckBoxThree = value
    End Sub

    Friend Function GetGroupBox47() As GroupBox
        Return ValuesGroup
    End Function

    Friend Sub SetGroupBox47(value As GroupBox)
        ValuesGroup = value
    End Sub

    Friend Function GetTextBox48() As TextBox
        Return ValueTextBoxOne
    End Function

    Friend Sub SetTextBox48(value As TextBox)
        ValueTextBoxOne = value
    End Sub

    Friend Function GetTextBox49() As TextBox
        Return ValueTextBoxTwo
    End Function

    Friend Sub SetTextBox49(value As TextBox)
        ValueTextBoxTwo = value
    End Sub

    Friend Function GetTextBox50() As TextBox
        Return ValueTextBoxThree
    End Function

    Friend Sub SetTextBox50(value As TextBox)
        ValueTextBoxThree = value
    End Sub

    Friend Function GetTextBox51() As TextBox
        Return ValueTextBoxFour
    End Function

    Friend Sub SetTextBox51(value As TextBox)
        ValueTextBoxFour = value
    End Sub

    Friend Function GetTextBox52() As TextBox
        Return ValueTextBoxFive
    End Function

    Friend Sub SetTextBox52(value As TextBox)
        ValueTextBoxFive = value
    End Sub

    Friend Function GetLabel53() As Label
        Return ValueLabelOne
    End Function

    Friend Sub SetLabel53(value As Label)
        ValueLabelOne = value
    End Sub

    Friend Function GetLabel54() As Label
        Return ValueLabelTwo
    End Function

    Friend Sub SetLabel54(value As Label)
        ValueLabelTwo = value
    End Sub

    Friend Function GetLabel55() As Label
        Return ValueLabelThree
    End Function

    Friend Sub SetLabel55(value As Label)
        ValueLabelThree = value
    End Sub

    Friend Function GetLabel56() As Label
        Return ValueLabelFour
    End Function

    Friend Sub SetLabel56(value As Label)
        ValueLabelFour = value
    End Sub

    Friend Function GetLabel57() As Label
        Return ValueLabelFive
    End Function

    Friend Sub SetLabel57(value As Label)
        ValueLabelFive = value
    End Sub

    Friend Function GetGroupBox58() As GroupBox
        Return ComboGroup
    End Function

    Friend Sub SetGroupBox58(value As GroupBox)
        ComboGroup = value
    End Sub

    Friend Function GetComboBox59() As ComboBox
        Return ComboBoxOne
    End Function

    Friend Sub SetComboBox59(value As ComboBox)
        ComboBoxOne = value
    End Sub

    Friend Function GetComboBox60() As ComboBox
        Return ComboBoxTwo
    End Function

    Friend Sub SetComboBox60(value As ComboBox)
        ComboBoxTwo = value
    End Sub

    Friend Function GetComboBox61() As ComboBox
        Return ComboBoxThree
    End Function

    Friend Sub SetComboBox61(value As ComboBox)
        ComboBoxThree = value
    End Sub

    Friend Function GetComboBox62() As ComboBox
        Return ComboBoxFour
    End Function

    Friend Sub SetComboBox62(value As ComboBox)
        ComboBoxFour = value
    End Sub

    Friend Function GetComboBox63() As ComboBox
        Return ComboBoxFive
    End Function

    Friend Sub SetComboBox63(value As ComboBox)
        ComboBoxFive = value
    End Sub

    Friend Function GetButton64() As Button
        Return ActionButtonOne
    End Function

    Friend Sub SetButton64(value As Button)
        ActionButtonOne = value
    End Sub

    Friend Function GetButton65() As Button
        Return ActionButtonTwo
    End Function

    Friend Sub SetButton65(value As Button)
        ActionButtonTwo = value
    End Sub

    Friend Function GetButton66() As Button
        Return ActionButtonThree
    End Function

    Friend Sub SetButton66(value As Button)
        ActionButtonThree = value
    End Sub

    Friend Function GetButton67() As Button
        Return ActionButtonFour
    End Function

    Friend Sub SetButton67(value As Button)
        ActionButtonFour = value
    End Sub

    Friend Function GetLabel68() As Label
        Return ComboLabelOne
    End Function

    Friend Sub SetLabel68(value As Label)
        ComboLabelOne = value
    End Sub

    Friend Function GetLabel69() As Label
        Return ComboLabelTwo
    End Function

    Friend Sub SetLabel69(value As Label)
        ComboLabelTwo = value
    End Sub

    Friend Function GetLabel70() As Label
        Return ComboLabelThree
    End Function

    Friend Sub SetLabel70(value As Label)
        ComboLabelThree = value
    End Sub

    Friend Function GetLabel71() As Label
        Return ComboLabelFour
    End Function

    Friend Sub SetLabel71(value As Label)
        ComboLabelFour = value
    End Sub

    Friend Function GetLabel72() As Label
        Return ComboLabelFive
    End Function

    Friend Sub SetLabel72(value As Label)
        ComboLabelFive = value
    End Sub

    Friend Function GetGroupBox73() As GroupBox
        Return SummaryGroup
    End Function

    Friend Sub SetGroupBox73(value As GroupBox)
        SummaryGroup = value
    End Sub

    Friend Function GetCheckBox74() As CheckBox
        Return SummaryCheckBoxOne
    End Function

    Friend Sub SetCheckBox74(value As CheckBox)
        SummaryCheckBoxOne = value
    End Sub

    Friend Function GetCheckBox75() As CheckBox
        Return SummaryCheckBoxTwo
    End Function

    Friend Sub SetCheckBox75(value As CheckBox)
        SummaryCheckBoxTwo = value
    End Sub

    ''' <summary>
    ''' Opens the form's connection with its connection string when that is set and the connection is
    ''' closed, and the form's query over it when that is set; then the form counts as loaded.
    ''' </summary>
    Private Sub RefreshData()
        ' And evaluates both operands, so _dbConnection must exist even when _connectionString is
        ' empty. State 0 is the closed state, so a call made while the connection is already open
        ' neither reopens it nor reruns the query.
        If _connectionString <> "" And _dbConnection.State = 0 Then
            ' If Open throws, the exception leaves RefreshData before _isLoaded is set. When
            ' RefreshData runs from the Load handler, the exception goes on out of that handler.
            _dbConnection.Open(_connectionString)
            ' The recordset is opened only in the same call that opens the connection. With an
            ' empty _queryText, the connection stays open and no recordset is opened.
            If _queryText <> "" Then _dbRecordset.Open(_queryText, _dbConnection)
        End If
        ' Set on every call that gets past the If, whether or not anything was opened. For
        ' example, an empty connection string leaves the connection closed but _isLoaded True.
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' Runs while the connection is still open.
    ''' </summary>
    Private Sub BeforeDisconnect()
        ' ResetAndClose calls this with no check of _queryText. The recordset is closed whether or
        ' not RefreshData opened one.
        _dbRecordset.Close()
        ' Cleared here, before ResetAndClose closes the connection, so _isBusy is already False if
        ' _dbConnection.Close throws.
        _isBusy = False
    End Sub

    ''' <summary>
    ''' Runs after the connection has closed.
    ''' </summary>
    Private Sub AfterDisconnect()
        ' Reverses RefreshData's flag, so the next RefreshData sets it again. Because this runs
        ' only after _dbConnection.Close returns, _isLoaded stays True when that close throws.
        _isLoaded = False
        _statusText = String.Empty
    End Sub
End Class
