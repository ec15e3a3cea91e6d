<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in its own empty working directory, so NORLARIOConfig.txt never leaks, and
''' drives Form1 as a user would: shown, controls set, buttons and menu items clicked.
''' </summary>
Public MustInherit Class FormTestBase
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly forms As New List(Of Form)

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Protected Function StartForm() As Form1
        Dim f As New Form1()
        forms.Add(f)
        f.Show()
        Return f
    End Function

    Protected Shared Sub Choose(ByVal box As ComboBox, ByVal item As String)
        box.SelectedIndex = box.Items.IndexOf(item)
    End Sub

    Protected Shared Sub SetOwn(ByVal f As Form1, ByVal ParamArray degMinNsDegMinEo() As String)
        Fill({f.malatDEG, f.malatMIN, f.mylatNS, f.malongDEG, f.malongMIN, f.mylongEO}, degMinNsDegMinEo)
    End Sub

    Protected Shared Sub SetDistant(ByVal f As Form1, ByVal ParamArray degMinNsDegMinEo() As String)
        f.LEPAYS.SelectedIndex = 0
        Fill({f.sonlatDEG, f.sonlatMIN, f.sonlatNS, f.sonlongDEG, f.sonlongMIN, f.sonlongEO}, degMinNsDegMinEo)
    End Sub

    Private Shared Sub Fill(ByVal boxes As Control(), ByVal values As String())
        For i = 0 To boxes.Length - 1
            If TypeOf boxes(i) Is ComboBox Then Choose(boxes(i), values(i)) Else boxes(i).Text = values(i)
        Next
    End Sub

    ''' <summary>Raises a control's event as the toolkit would, through its protected On... method.</summary>
    Protected Shared Sub Raise(ByVal box As Control, ByVal onEvent As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, New Object() {e})
    End Sub

    ''' <summary>The 24 hourly MUF rows, hour 0 first, as the two lists show them.</summary>
    Protected Shared Function Rows(ByVal f As Form1) As List(Of String)
        Dim all As New List(Of String)
        For Each item As Object In f.ListBox1.Items
            all.Add(CStr(item))
        Next
        For Each item As Object In f.ListBox2.Items
            all.Add(CStr(item))
        Next
        Return all
    End Function

    ''' <summary>Great-circle distance (km) and initial bearing (degrees from north, clockwise) on
    ''' the sphere of circumference 40076.59 km, from signed degrees with east positive.</summary>
    Protected Shared Sub GreatCircle(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double, ByRef km As Double, ByRef bearing As Double)
        Dim r = Math.PI / 180
        Dim h = Math.Sin((lat2 - lat1) * r / 2) ^ 2 + Math.Cos(lat1 * r) * Math.Cos(lat2 * r) * Math.Sin((lon2 - lon1) * r / 2) ^ 2
        km = 2 * Math.Asin(Math.Sqrt(h)) * 40076.59 / (2 * Math.PI)
        bearing = Math.Atan2(Math.Sin((lon2 - lon1) * r) * Math.Cos(lat2 * r), Math.Cos(lat1 * r) * Math.Sin(lat2 * r) - Math.Sin(lat1 * r) * Math.Cos(lat2 * r) * Math.Cos((lon2 - lon1) * r)) / r
        If bearing < 0 Then bearing += 360
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In forms
            f.Dispose()
        Next
        Environment.CurrentDirectory = startFolder
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
