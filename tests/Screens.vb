Imports System.Reflection
Imports System.Resources

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's screens as a person would: clicks their controls and notes each modal
''' screen that a click opens.
''' </summary>
Module Screens

    ''' <summary>
    ''' Runs the click while a timer, ticking inside the modal loop that the click starts, notes each
    ''' new form and hands it to closeBy. A form that is still open two seconds later is closed by
    ''' force and returned in forced, so that a back icon that fails ends the test instead of hanging
    ''' it.
    ''' </summary>
    Function Opened(ByVal click As Action, ByVal closeBy As Action(Of Form), Optional ByRef forced As List(Of Form) = Nothing) As List(Of Form)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim found As New List(Of Form)
        Dim stuck As New List(Of Form)
        Dim started = DateTime.Now
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    If before.Contains(f) Then Continue For
                    If Not found.Contains(f) Then
                        found.Add(f)
                        closeBy(f)
                    ElseIf DateTime.Now - started > TimeSpan.FromSeconds(2) Then
                        stuck.Add(f)
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Stop()
        End Try
        forced = stuck
        Return found
    End Function

    Function Opened(ByVal click As Action) As List(Of Form)
        Return Opened(click, Sub(f) f.Close())
    End Function

    ''' <summary>Raises a protected mouse event (OnClick, OnMouseDown, OnMouseUp) of a control.</summary>
    Sub Raise(ByVal control As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Sub Tap(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Wraps My.Resources' ResourceManager so that each image it hands out carries its resource name
    ''' in Tag: the placeholder art is the same for every name.
    ''' </summary>
    Sub TagResourceImages()
        Dim field = GetType(Global.DeviceApplication9.My.Resources.Resources).GetField("resourceMan", BindingFlags.Static Or BindingFlags.NonPublic)
        field.SetValue(Nothing, New TaggingResourceManager(Global.DeviceApplication9.My.Resources.Resources.ResourceManager))
    End Sub

    Private Class TaggingResourceManager
        Inherits ResourceManager

        Private ReadOnly real As ResourceManager

        Sub New(ByVal real As ResourceManager)
            Me.real = real
        End Sub

        Public Overrides Function GetObject(ByVal name As String, ByVal culture As Globalization.CultureInfo) As Object
            Dim image = CType(real.GetObject(name, culture), Drawing.Image)
            image.Tag = name
            Return image
        End Function
    End Class
End Module
