Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.IO
Imports System.Reflection

''' <summary>
''' Does the designer host's part, since Visual Studio's designer is not here: puts a control on a
''' design surface and invokes one of its designer's verbs.
''' usage: mono DesignHost.exe ControlName [Verb]   (Verb: ShowPropertyPage, the default, or ShowAbout)
''' </summary>
Public Class DesignHost
    ''' <summary>Gives each new component a name, as a designer does: Meter1, HandItem1, HandItem2...</summary>
    Public Class NameCreator
        Implements INameCreationService
        Public Function CreateName(ByVal container As IContainer, ByVal dataType As Type) As String Implements INameCreationService.CreateName
            Dim i As Integer = 1
            While container IsNot Nothing AndAlso container.Components(dataType.Name & i) IsNot Nothing
                i += 1
            End While
            Return dataType.Name & i
        End Function
        Public Function IsValidName(ByVal name As String) As Boolean Implements INameCreationService.IsValidName
            Return Not String.IsNullOrEmpty(name)
        End Function
        Public Sub ValidateName(ByVal name As String) Implements INameCreationService.ValidateName
        End Sub
    End Class

    ''' <summary>Creates the control on a new design surface and returns its designer.</summary>
    Public Shared Function Design(ByVal controlType As Type, ByRef surface As DesignSurface) As IDesigner
        Dim services As New ServiceContainer()
        services.AddService(GetType(INameCreationService), New NameCreator())
        surface = New DesignSurface(services)
        surface.BeginLoad(GetType(Form))
        Dim host As IDesignerHost = CType(surface.GetService(GetType(IDesignerHost)), IDesignerHost)
        Dim ctl As Control = CType(host.CreateComponent(controlType), Control)
        CType(host.RootComponent, Form).Controls.Add(ctl)
        Return host.GetDesigner(ctl)
    End Function

    Public Shared Sub Invoke(ByVal designer As IDesigner, ByVal verb As String)
        designer.Verbs.Cast(Of DesignerVerb)().First(Function(v) v.Text = verb).Invoke()
    End Sub

    Public Shared Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: DesignHost ControlName [ShowPropertyPage|ShowAbout]")
            Return 2
        End If
        Dim found As Type = Nothing
        For Each file As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "ZALVAREX*.dll")
            found = Assembly.LoadFrom(file).GetTypes().FirstOrDefault(Function(t) t.Name = args(0) AndAlso GetType(Control).IsAssignableFrom(t))
            If found IsNot Nothing Then Exit For
        Next
        If found Is Nothing Then
            Console.Error.WriteLine("no control named " & args(0))
            Return 1
        End If
        Dim surface As DesignSurface = Nothing
        Dim designer As IDesigner = Design(found, surface)
        Dim verb As String = If(args.Length > 1, args(1), "ShowPropertyPage")
        Dim verbs = designer.Verbs.Cast(Of DesignerVerb)().Select(Function(v) v.Text).ToList()
        If Not verbs.Contains(verb) Then
            Console.Error.WriteLine(args(0) & " has no verb " & verb & "; its verbs: " & String.Join(", ", verbs))
            Return 1
        End If
        Invoke(designer, verb)
        surface.Dispose()
        Return 0
    End Function
End Class
