<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOrder1002
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is a fixed string, not the current date. It does not change at run time unless code
    ''' assigns to it.
    ''' </summary>
    Public cur_date As String = "24/07/2018"
    ''' <summary>
    ''' Held as text, so comparing two versions as strings orders them character by character rather
    ''' than numerically.
    ''' </summary>
    Public app_version As String = "3.9.0"
    ''' <summary>
    ''' Starts False on every new instance of the form.
    ''' </summary>
    Dim addcountries As Boolean = False
    ''' <summary>
    ''' Starts at 0 on every new instance of the form.
    ''' </summary>
    Dim REQUET_STEP As Integer = 0
    ''' <summary>
    ''' True after the Cars/Trucks button, False after All products: the list that the function
    ''' choice narrows.
    ''' </summary>
    Dim AUTO_CATEGORY As Boolean = False
    ''' <summary>
    ''' Starts False for each new instance of the form. A second form opened in the same session
    ''' does not share this value.
    ''' </summary>
    Dim EMAIL_SENT As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive, so (5) gives six slots, indices 0 to 5, all starting at 0.
    ''' </summary>
    Dim PRO_WEIGH(5) As Single
    Dim img_path As String
    ''' <summary>
    ''' StartupPath has no trailing separator, so GetDirectoryName returns its parent folder: a
    ''' startup folder of C:\App\bin gives C:\App\ORDER FORM\Information. This path sits beside the
    ''' executable's folder, not inside it.
    ''' </summary>
    Dim info_path As String = System.IO.Path.GetDirectoryName(Application.StartupPath) & "\ORDER FORM\Information"
    ''' <summary>
    ''' Built from the same folders as info_path, so the updater is looked for in the parent of the
    ''' startup folder. Path.Combine gives the separator that Process.Start needs on each system.
    ''' Moving the executable one level deeper or shallower changes where both paths point.
    ''' </summary>
    Public path_update As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Application.StartupPath), "ORDER FORM", "AutoUpdate.exe")
    Dim msgemail As String

    Dim view As Boolean
    Dim p As Single = -10
    ''' <summary>
    ''' The banner's step in pixels per Timer1 tick: +3 or -3.
    ''' </summary>
    Dim scroll As Integer

    ''' <summary>
    ''' Field initializers above run before this body, so none of them may refer to a control: every
    ''' WithEvents field is still Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base Form is always disposed, even if disposing the component
        ' container throws.
        Try
            ' Only the explicit Dispose path (disposing = True) releases managed components; from
            ' a finalizer the managed objects may already be gone. components stays Nothing when
            ' the designer added nothing that needs it, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last so the base form and its child controls are torn down after the components
            ' that belong to this form.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
