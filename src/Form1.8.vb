Option Explicit On
Option Strict On
Option Infer Off

#Region "Imports"
Imports LantaZa.Short_names
#End Region

Partial Public Class Form1
	Inherits System.Windows.Forms.Form


	'   Forms and Controls Variables
	' =================================
#Region "Forms and Controls Variables"
	''' <summary>
	''' WithEvents lets methods of this class attach through Handles clauses. Assigning a new
	''' control to one of these fields detaches those handlers from the old instance and attaches
	''' them to the new one, so replacing a control at run time keeps its events wired.
	''' </summary>
	Private WithEvents Label71 As System.Windows.Forms.Label
	''' <summary>
	''' Every field here holds Nothing until a control is assigned to it, so reading a property such
	''' as Value or Checked before the form is built throws NullReferenceException. As a container,
	''' a GroupBox passes a False Enabled value on to every control placed inside it, so one
	''' assignment can switch a whole group of settings off.
	''' </summary>
	Private WithEvents GroupBox27 As System.Windows.Forms.GroupBox
	''' <summary>
	''' CheckedChanged is raised when Checked changes from code as well as by a click, so a Handles
	''' method on this box also runs when code loads a saved state into it.
	''' </summary>
	Private WithEvents CheckBox8 As System.Windows.Forms.CheckBox
	''' <summary>
	''' A TrackBar only accepts a Value from Minimum to Maximum, both included. Assigning a number
	''' outside that range throws ArgumentOutOfRangeException, so clamp a computed number before you
	''' assign it. For example, with a range of 0 to 10, 12 must become 10.
	''' </summary>
	Private WithEvents TrackBar11 As System.Windows.Forms.TrackBar
	Private WithEvents Label72 As System.Windows.Forms.Label
	Private WithEvents Label73 As System.Windows.Forms.Label
	''' <summary>
	''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen, so any code that
	''' reads this box must handle that case. SelectedIndexChanged is raised when code sets the
	''' index as well.
	''' </summary>
	Private WithEvents ComboBox4 As System.Windows.Forms.ComboBox
	Private WithEvents GroupBox28 As System.Windows.Forms.GroupBox
	Private WithEvents CheckBox9 As System.Windows.Forms.CheckBox
	Private WithEvents Label74 As System.Windows.Forms.Label
	Private WithEvents TrackBar12 As System.Windows.Forms.TrackBar
	Private WithEvents Label75 As System.Windows.Forms.Label
	Private WithEvents ComboBox5 As System.Windows.Forms.ComboBox
	Private WithEvents TabPage3 As System.Windows.Forms.TabPage
	''' <summary>
	''' ValueChanged is raised for changes made by code as well as by dragging. If a handler writes
	''' one track bar's value into another, and the other handler writes back, the two can trigger
	''' each other repeatedly.
	''' </summary>
	Private WithEvents TrackBar13 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar14 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar15 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar16 As System.Windows.Forms.TrackBar
	Private WithEvents ComboBox6 As System.Windows.Forms.ComboBox
	Private WithEvents ComboBox7 As System.Windows.Forms.ComboBox
	Private WithEvents TrackBar17 As System.Windows.Forms.TrackBar
	Private WithEvents Label76 As System.Windows.Forms.Label
	Private WithEvents Label77 As System.Windows.Forms.Label
	Private WithEvents Label78 As System.Windows.Forms.Label
	Private WithEvents Label79 As System.Windows.Forms.Label
	Private WithEvents Label80 As System.Windows.Forms.Label
	Private WithEvents Label81 As System.Windows.Forms.Label
	Private WithEvents Label82 As System.Windows.Forms.Label
	Private WithEvents GroupBox30 As System.Windows.Forms.GroupBox
	Private WithEvents Label83 As System.Windows.Forms.Label
	Private WithEvents Label84 As System.Windows.Forms.Label
	''' <summary>
	''' Reading SelectedIndex and using it as an index into another collection fails with -1 when
	''' nothing is chosen, or when the items are cleared and loaded again.
	''' </summary>
	Private WithEvents ComboBox8 As System.Windows.Forms.ComboBox
	Private WithEvents TrackBar18 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar19 As System.Windows.Forms.TrackBar
	Private WithEvents Label85 As System.Windows.Forms.Label
	Private WithEvents CheckBox10 As System.Windows.Forms.CheckBox
	Private WithEvents GroupBox31 As System.Windows.Forms.GroupBox
	Private WithEvents Label86 As System.Windows.Forms.Label
	Private WithEvents Label87 As System.Windows.Forms.Label
	Private WithEvents ComboBox9 As System.Windows.Forms.ComboBox
	Private WithEvents TrackBar20 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar21 As System.Windows.Forms.TrackBar
	Private WithEvents Label88 As System.Windows.Forms.Label
	Private WithEvents CheckBox11 As System.Windows.Forms.CheckBox
	Private WithEvents GroupBox32 As System.Windows.Forms.GroupBox
	Private WithEvents Label89 As System.Windows.Forms.Label
	Private WithEvents TrackBar22 As System.Windows.Forms.TrackBar
	Private WithEvents Label90 As System.Windows.Forms.Label
	Private WithEvents TrackBar23 As System.Windows.Forms.TrackBar
	Private WithEvents Label91 As System.Windows.Forms.Label
	Private WithEvents TrackBar24 As System.Windows.Forms.TrackBar
	Private WithEvents Label92 As System.Windows.Forms.Label
	Private WithEvents TrackBar25 As System.Windows.Forms.TrackBar
	Private WithEvents Label93 As System.Windows.Forms.Label
	Private WithEvents TrackBar26 As System.Windows.Forms.TrackBar
	Private WithEvents CheckBox12 As System.Windows.Forms.CheckBox
	Private WithEvents Label94 As System.Windows.Forms.Label
	Private WithEvents Label95 As System.Windows.Forms.Label
	Private WithEvents TrackBar27 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar28 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar29 As System.Windows.Forms.TrackBar
	Private WithEvents CheckBox13 As System.Windows.Forms.CheckBox
	Private WithEvents Label96 As System.Windows.Forms.Label
	Private WithEvents Label97 As System.Windows.Forms.Label
	Private WithEvents TrackBar30 As System.Windows.Forms.TrackBar
	''' <summary>
	''' Controls that share a GroupBox can be reached through its Controls collection. Loops over
	''' that collection see only the box's direct children, not controls nested in an inner
	''' container.
	''' </summary>
	Private WithEvents GroupBox34 As System.Windows.Forms.GroupBox
	Private WithEvents Label98 As System.Windows.Forms.Label
	Private WithEvents Label99 As System.Windows.Forms.Label
	Private WithEvents Label100 As System.Windows.Forms.Label
	Private WithEvents Label101 As System.Windows.Forms.Label
	Private WithEvents Label102 As System.Windows.Forms.Label
	''' <summary>
	''' The same range rule applies to each of TrackBar31 to TrackBar35. Raising Minimum above the
	''' current Value, or lowering Maximum below it, moves Value to the new limit and raises
	''' ValueChanged.
	''' </summary>
	Private WithEvents TrackBar31 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar32 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar33 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar34 As System.Windows.Forms.TrackBar
	Private WithEvents TrackBar35 As System.Windows.Forms.TrackBar
	''' <summary>
	''' Toggling this box from code during setup raises CheckedChanged just as the earlier check
	''' boxes do, so order the setup steps so that its handler only reads controls whose values are
	''' already set.
	''' </summary>
	Private WithEvents CheckBox14 As System.Windows.Forms.CheckBox
#End Region

End Class
