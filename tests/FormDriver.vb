Imports System.IO
Imports System.Reflection

''' <summary>
''' Starts D3350 forms as the program does, each in a folder of its own (the form saves
''' LTC3350Data.dat in the working folder), and drives them through their own handlers.
''' </summary>
Public MustInherit Class FormDriver
    Implements IDisposable

    Private ReadOnly StartFolder As String = Environment.CurrentDirectory
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "D3350Tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Started As New List(Of D3350)

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Shows a new form, which runs its Load; presets are the stand-in chip's registers, "RR=HHHH" each.</summary>
    Protected Function StartForm(ParamArray presets() As String) As D3350
        Dim PresetFile As String = Path.Combine(Folder, "registers.txt")
        File.WriteAllLines(PresetFile, presets)
        Environment.SetEnvironmentVariable("LTC3350_REGISTERS", PresetFile)
        Dim Form As New D3350
        Started.Add(Form)
        Form.Show()
        Return Form
    End Function

    ''' <summary>Calls one of the form's own handlers, as its control's event would.</summary>
    Protected Shared Sub Handle(ByVal Form As D3350, ByVal Handler As String, Optional ByVal Args As EventArgs = Nothing)
        Form.GetType().GetMethod(Handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
            .Invoke(Form, New Object() {Form, If(Args, EventArgs.Empty)})
    End Sub

    ''' <summary>Types Enter in a box: its KeyDown handler takes the text.</summary>
    Protected Shared Sub Enter(ByVal Form As D3350, ByVal Box As TextBox, ByVal Text As String)
        Box.Text = Text
        Handle(Form, Box.Name & "_KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Protected Shared Function Field(Of T)(ByVal Form As D3350, ByVal Name As String) As T
        Return CType(Form.GetType().GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Form), T)
    End Function

    ''' <summary>Answers each message box the form opens while Action runs, and returns their texts.</summary>
    Protected Shared Function AnswerMessageBoxes(ByVal Action As Action) As List(Of String)
        Dim Texts As New List(Of String)
        Using Closer As New Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If Not TypeOf Open Is D3350 Then
                                                Texts.Add(Open.Text)
                                                Open.Close()
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            Action()
        End Using
        Return Texts
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Form As D3350 In Started
            If Not Form.IsDisposed Then Form.Close()
            Form.Dispose()
        Next
        Environment.SetEnvironmentVariable("LTC3350_REGISTERS", Nothing)
        Environment.CurrentDirectory = StartFolder
        Directory.Delete(Folder, True)
    End Sub
End Class
