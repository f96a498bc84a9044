' Defines the designer-maintained half of a Windows Forms window: a constructor that calls
' InitializeComponent right after the base Form constructor, a Dispose override that releases the
' components container before handing off to the base class, and Public WithEvents fields for a
' menu strip, its items and separators, and two numbered runs of text boxes. Because the class is
' Partial, methods with Handles clauses on these fields can sit in another Partial declaration of
' Form1 and are wired each time a field is assigned. Every field starts as Nothing, so none should
' be used before the constructor has run InitializeComponent.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' DebuggerNonUserCode makes the debugger step over this constructor. InitializeComponent is
	''' called only after MyBase.New, so the base Form is fully constructed before it runs.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True on the explicit Dispose path and False on the finalizer path. On the
		' finalizer path other managed objects may already have been finalized, so components is
		' touched only inside this branch.
		If Disposing Then
			' The Nothing check keeps Dispose from throwing a NullReferenceException when
			' components was never assigned.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs on both paths and comes last, so the form's own resources are
		' released only after its components have been released.
		MyBase.Dispose(Disposing)
	End Sub
	
	''' <summary>
	''' Assigning a new object to a WithEvents field detaches Handles-clause handlers from the old
	''' object and attaches them to the new one. Replacing a menu item through these fields at
	''' runtime therefore keeps its handlers.
	''' </summary>
	Public WithEvents MRefRead As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MRefWrite As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MRefSp2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents MRefEnd As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MRefFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MRefWay As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MRefSp As System.Windows.Forms.ToolStripSeparator
	Public WithEvents MRefVer As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MRefHelp As System.Windows.Forms.ToolStripMenuItem
	''' <summary>
	''' MainMenu1 is typed as MenuStrip without a namespace, unlike the other fields, so it compiles
	''' only while System.Windows.Forms is imported for the project or file.
	''' </summary>
	Public WithEvents MainMenu1 As MenuStrip
    ''' <summary>
    ''' The first run has forty separate text box fields, declared from _Text45_39 down to
    ''' _Text45_0. No array or collection is declared for them, so code that walks this run must
    ''' name each field.
    ''' </summary>
    Public WithEvents _Text45_39 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_38 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_37 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_36 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_35 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_34 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_33 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_32 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_31 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_30 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_29 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_28 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_27 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_26 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_25 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_24 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_23 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_22 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_21 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_20 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_19 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_18 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_17 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_16 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_15 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_14 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_13 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_12 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_11 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_10 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text45_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The second run has 37 fields, declared from _Text44_39 down to _Text44_3. It covers indexes
    ''' 3 to 39 only, unlike the 0 to 39 range of the first run, so code written for one run cannot
    ''' be reused for the other unchanged.
    ''' </summary>
    Public WithEvents _Text44_39 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_38 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_37 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_36 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_35 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_34 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_33 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_32 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_31 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_30 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_29 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_28 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_27 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_26 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_25 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_24 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_23 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_22 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_21 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_20 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_19 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_18 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_17 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_16 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_15 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_14 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_13 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_12 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_11 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_10 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text44_3 As System.Windows.Forms.TextBox
#End Region 
End Class
