' Declares the controls of a Windows Forms form and two private fields; only declarations sit
' here, and no layout or property values are set. The form derives from Form, so each field typed
' as a Control can sit in the form's Controls tree. The status labels and line shapes are not
' controls and appear only through their hosts. The timer is a component with no visual part.
' Every Friend WithEvents field can be read from anywhere in the same assembly and can have
' handlers bound with Handles clauses, while the last two fields hold plain per-instance state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Container -Component- base (base class for all components) store all components. 
    'Container - контейнер содержит все компоненты
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each WithEvents field is a property under the language rules: assigning a new object
    ''' detaches the Handles-clause handlers from the old object and attaches them to the new one,
    ''' and assigning Nothing detaches them. Replacing a control by assignment keeps that wiring,
    ''' but handlers added by hand with AddHandler stay on the old object. Assigning a new Image to
    ''' PictureBox1 does not dispose the image it replaces.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A GroupBox is a container: its children are positioned relative to it, and setting its
    ''' Enabled or Visible to False also disables or hides every child it holds.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Text is a String, so numeric input must be converted. CInt or CDbl on empty or non-numeric
    ''' text throws InvalidCastException, while Integer.TryParse returns False and yields 0.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Value must lie between MinDate and MaxDate, and assigning a date outside that range throws
    ''' ArgumentOutOfRangeException. Value also carries a time of day: for 10:00 on one day and
    ''' 09:00 two days later, the difference is 1 day 23 hours, so TimeSpan.Days gives 1, not 2.
    ''' Taking .Date on both values first gives 2.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker9 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker10 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RadioButton1 and RadioButton2 clear each other automatically only when both have the same
    ''' parent container and AutoCheck is True. Otherwise both can be checked at once, and code
    ''' reading Checked must allow for that.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' StatusStrip1 shows its content through its Items collection rather than through child
    ''' controls.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' When ThreeState is True, Checked is True for both the Checked and Indeterminate states, so
    ''' code that must tell them apart has to read CheckState.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ToolStripStatusLabel1 and ToolStripStatusLabel2 are ToolStripItems, not controls. They never
    ''' appear in the form's Controls collection and are drawn only as items of a ToolStrip such as
    ''' StatusStrip1.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker15 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker16 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker13 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker14 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LineShape2 is not a Control. It is drawn only while it belongs to a ShapeContainer's Shapes
    ''' collection, and its X1, Y1, X2 and Y2 are measured in that container's coordinates.
    ''' </summary>
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShapeContainer1 is a Control that hosts shapes. Its shapes draw and take mouse input only
    ''' within its bounds, and controls in front of it in the z-order cover them.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Tick is raised on the UI thread through the message loop, so a handler can touch controls
    ''' directly without Invoke. Ticks arrive only while Enabled is True, and a slow handler delays
    ''' the next tick rather than overlapping it.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' MaxLength limits only what the user types; Text assigned in code is not cut to it.
    ''' </summary>
    Friend WithEvents TextBox389 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox390 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox391 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox392 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox393 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox394 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox395 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox396 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox397 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox398 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox399 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox400 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox401 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox402 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Click on a Button also fires from Enter when the button is the form's AcceptButton, from
    ''' Space while it has focus, and from PerformClick, so a Click handler cannot assume a mouse
    ''' was used.
    ''' </summary>
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox403 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox404 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox405 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox406 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox407 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox408 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox409 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox410 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox411 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox412 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox413 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox414 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox415 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox416 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox417 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox418 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox419 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox420 As System.Windows.Forms.TextBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents TextBox421 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox422 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox423 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox424 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox425 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox426 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox427 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox428 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox429 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox430 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox451 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox452 As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TextBox455 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox456 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox453 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox454 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox463 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox464 As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents TextBox465 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox466 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox467 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox468 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox469 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox470 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox471 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox472 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox473 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox474 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox475 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox476 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox477 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox478 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox479 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox480 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox481 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox482 As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents TextBox459 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox460 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox461 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox462 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox457 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox458 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox489 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox490 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' When ShowCheckBox is True and the box is unchecked, Value still returns a date. Only the
    ''' Checked property tells whether the user chose one.
    ''' </summary>
    Friend WithEvents DateTimePicker23 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker24 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker25 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker26 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox614 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox615 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox616 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker27 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker28 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShapeContainer3 and ShapeContainer4 are separate controls. Each draws only the shapes in its
    ''' own Shapes collection, within its own bounds and z-order.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' This is a plain field, not a control. It starts at 0 and keeps its value for the life of the
    ''' form instance, across tab changes; each click of Button1 sets it back to 0.
    ''' </summary>
    Private tickerStart As Integer
    ''' <summary>
    ''' A String field starts as Nothing. In VB, Nothing = "" is True and Len(Nothing) is 0, but
    ''' calling .Length or another member on it throws NullReferenceException, so any member use
    ''' must come after a value has been assigned.
    ''' </summary>
    Private foundText As String
End Class
