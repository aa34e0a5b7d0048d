Imports System.Reflection

''' <summary>
''' What the tests need to drive the real forms as a person would: links, key presses, the
''' forms left open, and the text of a message box, which Mono paints instead of holding in a
''' control.
''' </summary>
Friend Module FormDriver

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>The main form that the program's start creates.</summary>
    Friend Function StartupForm(app As Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase) As Form
        Dim typBase As Type = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        typBase.GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Return CType(typBase.GetProperty("MainForm", Hidden).GetValue(app), Form)
    End Function

    Friend Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Hidden).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>True when the box's KeyPress handling keeps the key out of the box.</summary>
    Friend Function KeyRefused(box As TextBox, key As Char) As Boolean
        Dim args As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", Hidden).Invoke(box, New Object() {args})
        Return args.Handled
    End Function

    Friend Function FieldOf(target As Object, name As String) As Object
        Return target.GetType().GetField(name, Hidden).GetValue(target)
    End Function

    Friend Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, Hidden).SetValue(target, value)
    End Sub

    Friend Function ShownForms(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().Where(Function(frm) frm.Visible).ToList()
    End Function

    Friend Sub CloseAllForms()
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            frm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs the action and returns the message of the message box that it shows, closing the box;
    ''' Nothing when it shows none.
    ''' </summary>
    Friend Function MessageShownBy(action As Action) As String
        Dim strMessage As String = Nothing
        Dim tmrClose As New Timer With {.Interval = 50}
        AddHandler tmrClose.Tick,
            Sub()
                Dim frmBox As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(frm) frm.GetType().Name = "MessageBoxForm")
                If frmBox IsNot Nothing Then
                    tmrClose.Stop()
                    strMessage = CStr(FieldOf(frmBox, "msgbox_text"))
                    frmBox.Close()
                End If
            End Sub
        tmrClose.Start()
        action()
        tmrClose.Dispose()
        Return strMessage
    End Function

End Module
