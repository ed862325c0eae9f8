Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	''' <summary>
	''' WithEvents lets handlers bind to these fields through Handles clauses, so renaming a field
	''' or dropping WithEvents breaks those handlers. The Windows Forms designer rewrites this
	''' region, so edit these fields through the designer.
	''' </summary>
	Public WithEvents TextBox1_2 As System.Windows.Forms.TextBox
	''' <summary>
	''' Each field holds Nothing until a control is assigned, so code that reads one earlier throws
	''' a NullReferenceException.
	''' </summary>
	Public WithEvents TextBox1_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The Label fields are public, so any code holding the form can change their text or replace
	''' them outside the designer's layout.
	''' </summary>
	Public WithEvents Label1_4 As System.Windows.Forms.Label
	Public WithEvents Label1_3 As System.Windows.Forms.Label
	Public WithEvents Label1_2 As System.Windows.Forms.Label
	Public WithEvents Label1_1 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	''' <summary>
	''' Assigning a different control to a WithEvents field detaches its Handles handlers from the
	''' old instance and attaches them to the new one.
	''' </summary>
	Public WithEvents TextBox2_34 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2_44 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2_24 As System.Windows.Forms.TextBox
	''' <summary>
	''' The order of these declarations sets no layout, tab order or z-order, so reordering fields
	''' changes nothing on screen.
	''' </summary>
	Public WithEvents ComboBox2_24 As System.Windows.Forms.ComboBox
	Public WithEvents ComboBox2_34 As System.Windows.Forms.ComboBox
	Public WithEvents TextBox2_14 As System.Windows.Forms.TextBox
	Public WithEvents ComboBox2_14 As System.Windows.Forms.ComboBox
	Public WithEvents TextBox2_33 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2_43 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2_23 As System.Windows.Forms.TextBox
	Public WithEvents ComboBox2_23 As System.Windows.Forms.ComboBox
	Public WithEvents ComboBox2_33 As System.Windows.Forms.ComboBox
	Public WithEvents TextBox2_13 As System.Windows.Forms.TextBox
	Public WithEvents ComboBox2_13 As System.Windows.Forms.ComboBox
	Public WithEvents TextBox2_32 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2_42 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2_22 As System.Windows.Forms.TextBox
	Public WithEvents ComboBox2_22 As System.Windows.Forms.ComboBox
	Public WithEvents ComboBox2_32 As System.Windows.Forms.ComboBox
	Public WithEvents TextBox2_12 As System.Windows.Forms.TextBox
	Public WithEvents ComboBox2_12 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Setting a WithEvents field to Nothing detaches its handlers, so the form stops receiving
    ''' events from that control.
    ''' </summary>
    Public WithEvents TextBox2_31 As System.Windows.Forms.TextBox

#End Region

End Class
