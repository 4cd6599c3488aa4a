' Runs the program through its own entry point on a UI thread of its own, as a user starts it,
' and lets the tests act on its windows and read the messages that it shows.
Imports System.Configuration
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Program

    Private mainWindow As INVOICE.MDIParent1
    Public UiThread As Thread

    Public Function Start() As INVOICE.MDIParent1
        If mainWindow Is Nothing OrElse mainWindow.IsDisposed Then
            ' Mono reads the settings from the config file of the process's entry program, which
            ' is the test runner here: give the program the setting of its own INVOICE.exe.config.
            Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(GetType(INVOICE.MDIParent1).Assembly.Location)
            Dim settings As ClientSettingsSection = CType(config.GetSectionGroup("applicationSettings").Sections("INVOICE.My.MySettings"), ClientSettingsSection)
            INVOICE.My.Settings("INVOICEConnectionString") = settings.Settings.Get("INVOICEConnectionString").Value.ValueXml.InnerText
            UiThread = New Thread(Sub() GetType(INVOICE.MDIParent1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})) With {.IsBackground = True}
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
            mainWindow = WaitFor(Function() Application.OpenForms.OfType(Of INVOICE.MDIParent1)().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso f.Visible))
        End If
        Return mainWindow
    End Function

    Public Function WaitFor(Of T)(found As Func(Of T)) As T
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do
            Dim value As T = found()
            If value IsNot Nothing AndAlso Not Equals(value, False) Then Return value
            If Date.Now > deadline Then Throw New TimeoutException("Waited 30 s in vain.")
            Thread.Sleep(50)
        Loop
    End Function

    Public Function OnUi(Of T)(work As Func(Of T)) As T
        Return CType(Start().Invoke(work), T)
    End Function

    Public Sub OnUi(work As Action)
        Start().Invoke(work)
    End Sub

    ' Clicks as a user does: a message box that the click shows stays open for Message to read.
    Public Sub Click(target As Object)
        Start().BeginInvoke(New Action(Sub() target.PerformClick()))
        OnUi(Sub() Application.DoEvents())
    End Sub

    ' Opens a screen from the main window's menu and returns it.
    Public Function Open(Of T As Form)(item As ToolStripMenuItem) As T
        Dim before As Form() = OnUi(Function() Application.OpenForms.Cast(Of Form)().ToArray())
        Click(item)
        Return WaitFor(Function() OnUi(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.Visible)))
    End Function

    ' The text of the message box that is open now; presses its OK.
    Public Function Message() As String
        Dim box As Form = WaitFor(Function() OnUi(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible)))
        Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        OnUi(Sub() box.DialogResult = DialogResult.OK)
        WaitFor(Function() OnUi(Function() Not box.Visible))
        Return text
    End Function

    Public Sub TypeInto(boxes As TextBox(), ParamArray texts As String())
        OnUi(Sub()
                 For i As Integer = 0 To boxes.Length - 1
                     boxes(i).Text = texts(i)
                 Next
             End Sub)
    End Sub

    ' Types a file name into the file dialog that is open now and presses its Open.
    Public Sub ChooseFile(dialog As FileDialog, path As String)
        Dim part As Func(Of String, Object) = Function(name) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        WaitFor(Function() OnUi(Function() CType(part("form"), Form).Visible))
        OnUi(Sub()
                 CType(part("fileNameComboBox"), ComboBox).Text = path
                 CType(part("openSaveButton"), Button).PerformClick()
             End Sub)
    End Sub

    Public Sub Close(screen As Form)
        OnUi(Sub() screen.Close())
    End Sub
End Module

Public Module Reports

    ' The rows that a ReportViewer lists now.
    Public Function ReportLines(viewer As Control) As DataTable
        Return OnUi(Function() CType(CType(viewer.Controls.Find("ReportGrid", True)(0), DataGridView).DataSource, DataTable))
    End Function

    Public Function NoMessage() As Boolean
        Return OnUi(Function() Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible))
    End Function
End Module

' Rows that a test starts from, written with the program's own table adapters.
Public Module TestData

    Public Function NewCustomer(name As String) As Integer
        Start()
        Dim customers As New INVOICE.INVOICEDataSetTableAdapters.CUSTOMERDETAILSTableAdapter()
        Dim id As Integer = customers.GetData().Select(Function(r) r.CUSTOMERID).DefaultIfEmpty(0).Max() + 1
        customers.Insert(id, name, 12345L, 0)
        Return id
    End Function

    Public Function NewProduct(name As String, price As Decimal, discount As Integer, tax As Integer, quantity As Integer) As Integer
        Start()
        Dim products As New INVOICE.INVOICEDataSetTableAdapters.PRODUCTDETAILSTableAdapter()
        Dim id As Integer = products.GetData().Select(Function(r) r.PRODUCTID).DefaultIfEmpty(0).Max() + 1
        products.Insert(id, name, price, "STATIONERY", "WRITING", discount, tax, "5", quantity.ToString(), Nothing, 0)
        Return id
    End Function

    Public Function Product(id As Integer) As INVOICE.INVOICEDataSet.PRODUCTDETAILSRow
        Return New INVOICE.INVOICEDataSetTableAdapters.PRODUCTDETAILSTableAdapter().GetData().FindByPRODUCTID(id)
    End Function
End Module
