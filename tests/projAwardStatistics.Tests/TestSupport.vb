Imports System.IO
Imports System.Reflection

' The program keeps its state in modules, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh data folder with the program's data files, the sample log's
''' setup, the main form's private members, and answers to the modal boxes the program opens.
''' </summary>
Friend Module TestSupport

    Friend ReadOnly BinPath As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"

    ''' <summary>
    ''' Points MyDataPath and SetupFileName at a new folder holding DXCC.xml and ADIFspec.xml, and
    ''' MyPath at the folder with USAmap.dat and the manual. No setup file exists yet.
    ''' </summary>
    Friend Function NewDataFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "AwardStatisticsTests", Guid.NewGuid().ToString("N")) & "/"

        Directory.CreateDirectory(Folder)
        File.Copy(BinPath & "DXCC.xml", Folder & "DXCC.xml")
        File.Copy(BinPath & "ADIFspec.xml", Folder & "ADIFspec.xml")
        MyName = "projAwardStatistics"
        MyDataPath = Folder
        MyPath = BinPath
        SetupFileName = Folder & MyName & ".xml"
        SetupData = Nothing
        Return Folder
    End Function

    ''' <summary>
    ''' A fresh data folder with the entities and the map loaded, and the setup that the README
    ''' gives for the sample log (colours at their defaults).
    ''' </summary>
    Friend Sub UseSampleLog()
        NewDataFolder()
        LoadDXCCentities()
        LoadMapData()
        LoadSetupData(False)
        SetupData.LogFileType = ADI
        SetupData.LogFileName = BinPath & "sample.adi"
        SetupData.FrequencyField = "BAND"
        SetupData.FrequencyType = Band
        SetupData.ModeField = "MODE"
        SetupData.EntityField = "DXCC"
        SetupData.StateField = "STATE"
        SetupData.Masks.CWmask = "CW"
        SetupData.Masks.PhoneMask = "SSB|USB|LSB|AM|FM"
        SetupData.Masks.RTTYmask = "RTTY"
        SetupData.Masks.DigitalMask = "{ADIF}"
        SetupData.ConfirmedCardField1 = "QSL_RCVD"
        SetupData.ConfirmedCardMask1 = "Y|V"
        SetupData.ConfirmedLOTWField1 = "LOTW_QSL_RCVD"
        SetupData.ConfirmedLOTWMask1 = "Y"
        SetupData.ConfirmedeQSLField1 = "EQSL_QSL_RCVD"
        SetupData.ConfirmedeQSLMask1 = "Y"
        InitADIF()
    End Sub

    ''' <summary>
    ''' A main form as its Load leaves it for drawing: the map bitmap and its Graphics.
    ''' </summary>
    Friend Function NewMainForm() As frmAwardStatistics
        Dim Form As New frmAwardStatistics()

        Form.picMap.Image = New Bitmap(700, 392)
        SetField(Form, "gMap", Graphics.FromImage(Form.picMap.Image))
        Return Form
    End Function

    ''' <summary>
    ''' Starts the program as a user does, on the sample log: the data files and the setup file in
    ''' the data folder under this run's home, the donation screen answered by HandleDonation or
    ''' already declined, and the main form shown, which runs its Load. Adjust may change the setup
    ''' before it is saved.
    ''' </summary>
    Friend Function StartProgram(Optional HandleDonation As Action(Of frmDonate) = Nothing, Optional Adjust As Action = Nothing) As frmAwardStatistics
        Dim Data As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/projAwardStatistics/"
        Dim Form As frmAwardStatistics = Nothing

        UseSampleLog()
        If Directory.Exists(Data) Then Directory.Delete(Data, True)
        Directory.CreateDirectory(Data)
        File.Copy(BinPath & "DXCC.xml", Data & "DXCC.xml")
        File.Copy(BinPath & "ADIFspec.xml", Data & "ADIFspec.xml")
        SetupFileName = Data & MyName & ".xml"
        If Adjust IsNot Nothing Then Adjust()
        SaveSetupData()
        SetRegistryKeyValue(DonationKeyName, DonationKeyValue, CStr(HandleDonation IsNot Nothing))
        WithDialogs(Of frmDonate)(Sub()
                                      Form = New frmAwardStatistics()
                                      Form.Show()
                                  End Sub, HandleDonation)
        Return Form
    End Function

    ''' <summary>
    ''' A log table named Table whose columns are the names in Columns; each row gives their values.
    ''' </summary>
    Friend Function LogTable(Table As String, Columns As String, ParamArray Rows() As String) As DataSet
        Dim ds As New DataSet("Log")
        Dim t As DataTable = ds.Tables.Add(Table)

        For Each c As String In Columns.Split(","c)
            t.Columns.Add(c, GetType(String))
        Next
        For Each r As String In Rows
            t.Rows.Add(r.Split(","c))
        Next
        Return ds
    End Function

    ''' <summary>
    ''' Calls a member of Target that its class keeps private. ByRef arguments come back in Args.
    ''' </summary>
    Friend Function Run(Target As Object, Name As String, ParamArray Args() As Object) As Object
        Dim Found As MethodInfo = Nothing

        For Each m As MethodInfo In Target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If m.Name = Name AndAlso m.GetParameters().Length = Args.Length AndAlso
               m.GetParameters().Select(Function(p, i) Args(i) Is Nothing OrElse p.ParameterType.GetElementType() IsNot Nothing OrElse p.ParameterType.IsInstanceOfType(Args(i))).All(Function(ok) ok) Then Found = m
        Next
        Return Found.Invoke(Target, Args)
    End Function

    Friend Function GetProp(Target As Object, Name As String, ParamArray Index() As Object) As Object
        Return Target.GetType().GetProperty(Name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Target, Index)
    End Function

    Friend Sub SetProp(Target As Object, Name As String, Value As Object, ParamArray Index() As Object)
        Target.GetType().GetProperty(Name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Target, Value, Index)
    End Sub

    Friend Sub SetField(Target As Object, Name As String, Value As Object)
        Target.GetType().GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Target, Value)
    End Sub

    ''' <summary>
    ''' Runs Action while a timer hands each form of type T to Handle each time it is shown. Modal
    ''' boxes from MsgBox are answered with the button whose text is one of Answer's "|"-separated
    ''' texts. Returns the captions of the message boxes that opened.
    ''' </summary>
    Friend Function WithDialogs(Of T As Form)(Action As Action, Optional Handle As Action(Of T) = Nothing, Optional Answer As String = "OK") As List(Of String)
        Dim Captions As New List(Of String)
        Dim Handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim Ticker As New Timer With {.Interval = 100}

        AddHandler Ticker.Tick,
            Sub()
                Handled.RemoveWhere(Function(f) Not f.Visible)
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If Handled.Contains(f) OrElse Not f.Visible Then Continue For
                    If f.GetType().Name = "MessageBoxForm" Then
                        Handled.Add(f)
                        Captions.Add(f.Text)
                        For Each b As Button In f.Controls.OfType(Of Button).ToArray()
                            If Answer.Split("|"c).Contains(b.Text.Replace("&", "")) Then b.PerformClick()
                        Next
                    ElseIf TypeOf f Is T AndAlso Handle IsNot Nothing Then
                        Handled.Add(f)
                        Handle(CType(f, T))
                    End If
                Next
            End Sub
        Ticker.Start()
        Try
            Action()
        Finally
            Ticker.Stop()
            Ticker.Dispose()
        End Try
        Return Captions
    End Function

    Friend Function AnsweringBoxes(Answer As String, Action As Action) As List(Of String)
        Return WithDialogs(Of Form)(Action, Nothing, Answer)
    End Function

End Module
