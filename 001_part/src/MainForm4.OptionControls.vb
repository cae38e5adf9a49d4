' Holds the options form's buttons, check boxes, group boxes, text boxes, labels and combo boxes
' as WithEvents fields, so any MainForm4 method can subscribe to their events through a Handles
' clause. No field gets a value here, so each stays Nothing until assigned, and its Handles
' methods receive nothing while it is Nothing. Assigning a new control to a field detaches those
' Handles subscriptions from the old control and attaches them to the new one.
Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these Public does not expose them outside the assembly, because the containing
    ''' class is Friend and caps their reach at the same level as _okButton.
    ''' </summary>
    Public WithEvents _cancelButton As Button
    Public WithEvents _testButton As Button
    Public WithEvents _encryptCheck As CheckBox
    ''' <summary>
    ''' Declaring a GroupBox field does not place any check box inside it; which controls a group
    ''' holds depends on whose Controls collection each one is added to.
    ''' </summary>
    Public WithEvents _securityGroup As GroupBox
    Public WithEvents _driverCheck As CheckBox
    Public WithEvents _poolingCheck As CheckBox
    Public WithEvents _persistCheck As CheckBox
    Public WithEvents _cacheCheck As CheckBox
    Public WithEvents _logCheck As CheckBox
    Public WithEvents _traceCheck As CheckBox
    Public WithEvents _compressCheck As CheckBox
    Public WithEvents _featureGroup As GroupBox
    Public WithEvents _readOnlyCheck As CheckBox
    Public WithEvents _autoCommitCheck As CheckBox
    Public WithEvents _promptCheck As CheckBox
    Public WithEvents _reconnectCheck As CheckBox
    Public WithEvents _failoverCheck As CheckBox
    Public WithEvents _marsCheck As CheckBox
    Public WithEvents _lazyLoadCheck As CheckBox
    Public WithEvents _batchCheck As CheckBox
    Public WithEvents _debugCheck As CheckBox
    Public WithEvents _verboseCheck As CheckBox
    Public WithEvents _profileCheck As CheckBox
    Public WithEvents _snapshotCheck As CheckBox
    Public WithEvents _extrasGroup As GroupBox
    Public WithEvents _indexCheck As CheckBox
    Public WithEvents _vacuumCheck As CheckBox
    Public WithEvents _backupCheck As CheckBox
    Public WithEvents _archiveCheck As CheckBox
    Public WithEvents _maintenanceGroup As GroupBox
    Public WithEvents _strictCheck As CheckBox
    Public WithEvents _auditCheck As CheckBox
    Public WithEvents _notifyCheck As CheckBox
    Public WithEvents _notifyGroup As GroupBox
    Public WithEvents _mailCheck As CheckBox
    Public WithEvents _smsCheck As CheckBox
    Public WithEvents _popupCheck As CheckBox
    Public WithEvents _alertGroup As GroupBox
    ''' <summary>
    ''' _portBox, _retryBox and _limitBox are TextBox fields, so their values arrive as Text strings
    ''' and any number must be parsed from them.
    ''' </summary>
    Public WithEvents _proxyBox As TextBox
    Public WithEvents _portBox As TextBox
    Public WithEvents _retryBox As TextBox
    Public WithEvents _limitBox As TextBox
    Public WithEvents _labelBox As TextBox
    Public WithEvents _proxyLabel As Label
    Public WithEvents _portLabel As Label
    Public WithEvents _retryLabel As Label
    Public WithEvents _limitLabel As Label
    Public WithEvents _extraLabel As Label
    Public WithEvents _targetGroup As GroupBox
    ''' <summary>
    ''' Each of the five ComboBox fields reports SelectedItem as Nothing and SelectedIndex as -1
    ''' while nothing is selected, so code reading them has to handle that case.
    ''' </summary>
    Public WithEvents _targetCombo As ComboBox
    Public WithEvents _engineCombo As ComboBox
    Public WithEvents _modeCombo As ComboBox
    Public WithEvents _levelCombo As ComboBox
    Public WithEvents _providerCombo As ComboBox
    Public WithEvents _browseButton As Button
    Public WithEvents _saveButton As Button

End Class
