Imports System.Reflection
Imports System.Runtime.Serialization

' The forms are shown one test at a time: they share the display, the settings and the folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for the tests: a Form1 built behind the licence, and a watcher that answers the
''' message boxes (Mono's MessageBoxForm) that open while a step runs.
''' </summary>
Friend Module TestForms

    ''' <summary>
    ''' Builds Form1 as its constructor does once Key returns OK, without showing Key: Form's own
    ''' constructor and then Form1's InitializeComponent run on an uninitialized Form1.
    ''' </summary>
    Friend Function NewForm1() As Ecalcv13.Form1
        Dim form1 As Ecalcv13.Form1 = CType(FormatterServices.GetUninitializedObject(GetType(Ecalcv13.Form1)), Ecalcv13.Form1)
        GetType(Form).GetConstructor(Type.EmptyTypes).Invoke(form1, Nothing)
        GetType(Ecalcv13.Form1).GetMethod("InitializeComponent", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form1, Nothing)
        form1.Show()
        Return form1
    End Function

    ''' <summary>
    ''' Runs step, closing each message box that it opens, and each shown form of type
    ''' closeForm once no message box is left. Returns the texts of the message boxes and the
    ''' titles of the forms it closed, in turn.
    ''' </summary>
    Friend Function Answering(ByVal [step] As Action, Optional ByVal closeForm As Type = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If open.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)))
                        open.Close()
                        Return
                    End If
                Next
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If open.GetType() Is closeForm AndAlso open.Visible Then
                        texts.Add(open.Text)
                        open.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            [step]()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
