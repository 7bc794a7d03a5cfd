Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main form as My.Application does, points its settings at a Solnenia
''' service stand-in on this machine, and clicks its buttons while answering the dialogs they open.
''' </summary>
Public Module Program
    Private ReadOnly App As Assembly = GetType(UpdateIXVARA.Form1).Assembly

    Public Function StartMainForm() As Form
        Dim application As Object = Activator.CreateInstance(App.GetType("UpdateIXVARA.My.MyApplication"), nonPublic:=True)
        application.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(application, Nothing)
        Dim form As Form = CType(application.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(application), Form)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Starts a stand-in with the given table (lines of CustomerID,Field8) and points both settings at it.</summary>
    Public Function StartService(ParamArray rows As String()) As SolneniaService.SolneniaServer
        Dim dataFile As String = Path.GetTempFileName()
        File.WriteAllLines(dataFile, {"CustomerID,Field8"}.Concat(rows))
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim server As New SolneniaService.SolneniaServer(port, dataFile)
        server.Start()
        Dim settings As Object = App.GetType("UpdateIXVARA.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Dim item As PropertyInfo = settings.GetType().GetProperty("Item", {GetType(String)})
        item.SetValue(settings, "http://127.0.0.1:" & port & "/api", {"UpdateIXVARA_com_solnenia_api_SolneniaApi"})
        item.SetValue(settings, "http://127.0.0.1:" & port & "/model", {"UpdateIXVARA_SytarelOdata_SolneniaContext"})
        Return server
    End Function

    Public Function Field8(server As SolneniaService.SolneniaServer, customerID As Integer) As String
        Return server.Customers(customerID)("Field8")
    End Function

    ''' <summary>
    ''' Clicks the named button and returns the texts of the message boxes it shows, closing each.
    ''' A file dialog it opens gets chooseFile typed in and Open pressed, or Cancel when that is Nothing.
    ''' </summary>
    Public Function Click(form As Form, buttonName As String, Optional chooseFile As String = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If open.GetType().Name = "MessageBoxForm" Then
                        messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)))
                        open.Close()
                    ElseIf open IsNot form AndAlso open.Visible AndAlso open.Modal Then
                        If chooseFile IsNot Nothing Then open.ActiveControl.Text = chooseFile
                        Dim button As Button = FindButton(open, If(chooseFile Is Nothing, "Cancel", "Open"))
                        button.PerformClick()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            CType(form.Controls(buttonName), Button).PerformClick()
        Finally
            closer.Stop()
        End Try
        Return messages
    End Function

    Private Function FindButton(parent As Control, text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return CType(child, Button)
            Dim found As Button = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function
End Module
