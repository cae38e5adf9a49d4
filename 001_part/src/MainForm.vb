Partial Friend NotInheritable Class MainForm

    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents TransactionButton As System.Windows.Forms.Button
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox

    ''' <summary>The first check that the options screens validate.</summary>
    Public IsOntRunning As Boolean
    ''' <summary>The second check that the options screens validate.</summary>
    Public IsOltRunning As Boolean
    ''' <summary>Set by StartAlarms.</summary>
    Public IsAlarmRunning As Boolean
    ''' <summary>Picks the text of the transaction button.</summary>
    Public transaksiTerbuka As Boolean
    ''' <summary>While 0, ListViewExporter lists the field names in ComboSelector1 and ComboSelector2.</summary>
    Public FieldListsFilled As Integer

    ''' <summary>The line that the record classes split.</summary>
    Public Property InputText As String
        Get
            Return InputTextBox.Text
        End Get
        Set(ByVal value As String)
            InputTextBox.Text = value
        End Set
    End Property

    Public Function GetTransactionButton() As Button
        Return TransactionButton
    End Function

    ''' <summary>Starts the alarms.</summary>
    Public Sub StartAlarms()
        IsAlarmRunning = True
    End Sub
End Class
