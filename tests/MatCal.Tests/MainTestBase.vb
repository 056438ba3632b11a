<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new folder of its own as the current folder, with a Main created as Sub
''' Main creates it. The Main is disposed at the end, which writes price.config into that folder.
''' </summary>
Public MustInherit Class MainTestBase
    Implements IDisposable

    Protected ReadOnly Folder As String
    Private ReadOnly oldFolder As String
    Protected Main As Main

    Protected Sub New()
        oldFolder = Environment.CurrentDirectory
        Folder = Path.Combine(Path.GetTempPath(), "MatCal.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP")
        Main = New Main()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        Environment.CurrentDirectory = oldFolder
    End Sub

    ''' <summary>Clicks a toolbar button as the user does: the toolbar raises ButtonClick.</summary>
    Protected Sub ClickToolBar(ByVal index As Integer)
        Dim onButtonClick As Reflection.MethodInfo = GetType(ToolBar).GetMethod("OnButtonClick",
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onButtonClick.Invoke(Main.ToolBar1, New Object() {New ToolBarButtonClickEventArgs(Main.ToolBar1.Buttons(index))})
    End Sub

    ''' <summary>
    ''' Runs act, and answers the modal dialog it opens from a timer that ticks in the dialog's
    ''' own message loop. Returns the dialog answered, or Nothing when none opened.
    ''' </summary>
    Protected Function Answering(ByVal answer As Action(Of Form), ByVal act As Action) As Form
        Dim seen As Form = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    seen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If seen IsNot Nothing Then
                        timer.Stop()
                        answer(seen)
                    End If
                End Sub
            timer.Start()
            act()
        End Using
        Return seen
    End Function

    ''' <summary>Clicks the dialog's button that shows text.</summary>
    Protected Shared Function Press(ByVal text As String) As Action(Of Form)
        Return Sub(dialog) Descendants(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Function

    ''' <summary>Types path as the file name in a file dialog and clicks its Save or Open button.</summary>
    Protected Shared Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Descendants(dialog).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso
                                                                              c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Descendants(dialog).OfType(Of Button)().First(Function(b) {"Save", "Open"}.Contains(b.Text.Replace("&", ""))).PerformClick()
               End Sub
    End Function

    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ''' <summary>The seven material windows, by their window numbers 1 to 7.</summary>
    Protected Shared Function MaterialWindows() As Form()
        Return {BaseMaterialWindow, Lv1MaterialWindow, Lv2MaterialWindow, Lv4MaterialWindow,
                Lv6MaterialWindow, SmithMaterialWindow, OtherMaterialWindow}
    End Function

    Protected Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function
End Class
