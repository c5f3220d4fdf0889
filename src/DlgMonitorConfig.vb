''' <summary>
''' Dialog for editing monitor settings: repeat mode and amount, sampling interval, output folder
''' and output file name. The caller sets the properties, shows the form, and reads them back after
''' a DialogResult of OK. Load pushes the fields into the controls. Control events write the repeat
''' and interval values back at once, while the path and name are copied only on OK. Both buttons
''' hide the form rather than closing it, so the instance and its values survive for the caller.
''' GetOutputName turns the stored folder and name into a full path.
''' </summary>
Public Class DlgMonitorConfig

    Public Enum MonRepeatType As Byte
        Count = 0
        Time = 1
        Forever = 2
    End Enum
    Dim sRepeatType As MonRepeatType
    ''' <summary>
    ''' Holds repetitions or seconds, depending on sRepeatType; it is unused for Forever.
    ''' </summary>
    Dim sRepeatTime As Integer
    ''' <summary>
    ''' Milliseconds; always a multiple of 10 once the trackbar has been moved.
    ''' </summary>
    Dim sInterval As Integer
    Dim sFilePath As String
    Dim sFileName As String

    Public Property RepeatType() As MonRepeatType
        Get
            Return sRepeatType
        End Get
        Set(ByVal Value As MonRepeatType)
            sRepeatType = Value
        End Set
    End Property

    Public Property RepeatTime() As Integer
        Get
            Return sRepeatTime
        End Get
        Set(ByVal Value As Integer)
            sRepeatTime = Value
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return sInterval
        End Get
        Set(ByVal value As Integer)
            sInterval = value
        End Set
    End Property

    Public Property FilePath() As String
        Get
            Return sFilePath
        End Get
        Set(ByVal value As String)
            sFilePath = value
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return sFileName
        End Get
        Set(ByVal value As String)
            sFileName = value
        End Set
    End Property

    ''' <summary>
    ''' Every $DATE, in any casing, becomes the current local time. For example, "run_$date.csv"
    ''' becomes "run_" plus eight date digits, a hyphen, four time digits and ".csv". The folder is
    ''' joined with a single backslash.
    ''' </summary>
    Public Function GetOutputName() As String
        Dim ind As Integer
        Dim tmp As String

        ' The upper-cased copy is used only to detect the placeholder; resetting tmp afterwards
        ' keeps the user's capitalization in the result.
        tmp = sFileName.ToUpper
        ind = tmp.IndexOf("$DATE")
        tmp = sFileName 'preserve capitalization

        If ind >= 0 Then
            'has $DATE
            tmp = Replace(tmp, "$DATE", Format(Now, "yyyyMMdd-HHmm"), Compare:=CompareMethod.Text)
        Else
            'does not have $DATE
            tmp = sFileName
        End If

        Return sFilePath & "\" & tmp
    End Function

    Private Sub DlgMonitorConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DispRepeatInfo()
        ' The trackbar counts tens of milliseconds. CInt rounds half to even, so 125 becomes 12.5
        ' and then 12.
        TrackBar_Interval.Value = CInt(sInterval / 10)
        TextBox_Interval.Text = sInterval.ToString
        TextBox_FilePath.Text = sFilePath
        TextBox_FileName.Text = sFileName
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Repeat type, repeat amount and interval were already stored as the controls changed, so
        ' Cancel does not undo them; only path and name depend on OK.
        sFilePath = TextBox_FilePath.Text
        sFileName = TextBox_FileName.Text

        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub ComboBox_RepeatType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_RepeatType.SelectedIndexChanged
        ' Combo index 0, 1 or 2 maps directly to Count, Time or Forever.
        sRepeatType = CType(CByte(ComboBox_RepeatType.SelectedIndex), MonRepeatType)
        DispRepeatInfo()
    End Sub

    ''' <summary>
    ''' Assigning the same SelectedIndex does not raise SelectedIndexChanged again, so calling this
    ''' from that handler does not loop.
    ''' </summary>
    Private Sub DispRepeatInfo()
        Select Case sRepeatType
            Case MonRepeatType.Count
                Label_Unit.Text = "times"
                TextBox_Repeat.Enabled = True
                Me.ComboBox_RepeatType.SelectedIndex = 0
                ' Setting the text fires TextChanged, which parses the same value back into
                ' sRepeatTime.
                TextBox_Repeat.Text = sRepeatTime.ToString
            Case MonRepeatType.Time
                Label_Unit.Text = "sec"
                TextBox_Repeat.Enabled = True
                Me.ComboBox_RepeatType.SelectedIndex = 1
                TextBox_Repeat.Text = sRepeatTime.ToString
            Case MonRepeatType.Forever
                ' Forever only disables the box; the old count stays in sRepeatTime.
                Label_Unit.Text = ""
                TextBox_Repeat.Enabled = False
                Me.ComboBox_RepeatType.SelectedIndex = 2
        End Select
    End Sub

    Private Sub TrackBar_Interval_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Interval.Scroll
        sInterval = TrackBar_Interval.Value * 10 '[msec] *10
        TextBox_Interval.Text = sInterval.ToString
    End Sub

    Private Sub Button_FilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FilePath.Click
        Dim FBD As FolderBrowserDialog = New FolderBrowserDialog 'System.Windows.Forms
        FBD.Description = "Select output folder"
        FBD.RootFolder = Environment.SpecialFolder.Desktop 'Set special folder to browse

        ' "." refers to the process's current directory.
        FBD.SelectedPath = "." 'Set initial folder

        FBD.ShowNewFolderButton = True 'True shows Make Folder button

        'Display the select folder dialog
        If FBD.ShowDialog(Me) = DialogResult.OK Then
            ' The choice only fills the textbox; sFilePath changes on OK.
            TextBox_FilePath.Text = FBD.SelectedPath
        End If

        FBD = Nothing
    End Sub

    Private Sub TextBox_Repeat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Repeat.TextChanged
        Dim parsed As Integer
        ' Empty or non-numeric text keeps the previous value; negative numbers are accepted.
        If TextBox_Repeat.Text.Length > 0 Then
            If Integer.TryParse(TextBox_Repeat.Text, parsed) Then
                sRepeatTime = parsed
            End If
        End If
    End Sub
End Class
