Imports System.IO
Imports System.Net.Sockets
Imports System.Threading
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Globalization.CultureInfo
Imports System.Drawing.Text
Imports System.Drawing
Imports System.Drawing.Imaging


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A String field starts as Nothing, not "", until it is first assigned. The = operator treats
    ''' Nothing like an empty string, but member calls such as .Length or .Trim throw on it.
    ''' </summary>
    Private BGCYONIQ As String
    ''' <summary>
    ''' A Nothing string and "" compare equal with the = operator, so BGCYONIQ2 = "" is True before
    ''' the field is ever assigned. String.Equals(BGCYONIQ2, "") returns False in that same state.
    ''' Code that tests this field should use one style throughout, or it will take different
    ''' branches for the same unset value.
    ''' </summary>
    Private BGCYONIQ2 As String
    ''' <summary>
    ''' Color is a structure, so this holds Color.Empty until assigned, and Color.Empty does not
    ''' compare equal to Color.Black or to any named color.
    ''' </summary>
    Private myBcolor As Color
    ''' <summary>
    ''' Color equality compares the name and known-color state as well as the ARGB value.
    ''' Color.FromArgb(255, 0, 0, 0) = Color.Black is therefore False, even though both have the
    ''' same ToArgb() value. To compare this field with a color built from numbers, compare ToArgb()
    ''' results.
    ''' </summary>
    Private myBcolor2 As Color
    ''' <summary>
    ''' Holds Nothing until something assigns it, so any member call on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private _tabPageManager As TabPageManager
    ''' <summary>
    ''' Each Boolean is paired with the Point declared right after it, matched by suffix. Point is a
    ''' structure, so an unset point reads as 0,0 rather than "no value", and the Boolean is the
    ''' only sign of whether its point has been set.
    ''' </summary>
    Private bDrag1 As Boolean
    ''' <summary>
    ''' This is a field, not a property, so ptDrag1.X = 5 changes the stored value in place. The
    ''' same statement against a Point returned by a property, such as a control's Location, is a
    ''' compile error, because it would only change a temporary copy.
    ''' </summary>
    Private ptDrag1 As Point
    Private bDrag2 As Boolean
    Private ptDrag2 As Point
    Private bDrag3 As Boolean
    Private ptDrag3 As Point
    Private bDrag4 As Boolean
    Private ptDrag4 As Point
    Private bDrag5 As Boolean
    Private ptDrag5 As Point
    Private bDrag As Boolean
    ''' <summary>
    ''' Point.IsEmpty is True for 0,0, so it cannot tell an unset point from a real position at the
    ''' origin. Only bDrag can tell them apart.
    ''' </summary>
    Private ptDrag As Point
    Private bDragLogo As Boolean
    Private ptDragLogo As Point
    ''' <summary>
    ''' These watchers are plain fields, not WithEvents, so no Handles clause can bind to them.
    ''' Every handler has to be attached with AddHandler, and detached with RemoveHandler, on the
    ''' same instance that raised it. FileSystemWatcher raises its events on a thread-pool thread
    ''' unless SynchronizingObject is set, so a handler that touches controls on this form must
    ''' marshal to the UI thread with Invoke. One file write can raise several Changed events, and a
    ''' burst of changes can overflow the internal buffer and raise Error instead, so handlers must
    ''' cope with duplicate events and with missed ones.
    ''' </summary>
    Private watcherPSK As System.IO.FileSystemWatcher
    ''' <summary>
    ''' A FileSystemWatcher raises no events until EnableRaisingEvents is set to True. Its Path must
    ''' name an existing directory, and setting it to one that does not exist throws
    ''' ArgumentException. By default it matches every file name and watches LastWrite, FileName and
    ''' DirectoryName changes.
    ''' </summary>
    Private watcherAddEZPix As System.IO.FileSystemWatcher
    ''' <summary>
    ''' A Created event can arrive while the writing program still holds the file open. Opening the
    ''' file from the handler can then throw IOException for a sharing violation, so a reader has to
    ''' retry or wait until the write has finished.
    ''' </summary>
    Private watcher10 As System.IO.FileSystemWatcher
    ''' <summary>
    ''' IncludeSubdirectories defaults to False, so changes inside child folders of Path go unseen.
    ''' A rename raises Renamed, not Deleted and Created, and its arguments carry both OldFullPath
    ''' and FullPath.
    ''' </summary>
    Private watcher3 As System.IO.FileSystemWatcher
    ''' <summary>
    ''' InternalBufferSize defaults to 8192 bytes, and any smaller value is raised to 4096. When a
    ''' burst of changes fills the buffer, the watcher raises Error instead of the lost change
    ''' events.
    ''' </summary>
    Private watcher4 As System.IO.FileSystemWatcher
    ''' <summary>
    ''' Same pairing as above: the Boolean flags whether the Point with the same suffix holds a
    ''' value.
    ''' </summary>
    Private bDragQSL As Boolean
    ''' <summary>
    ''' A Point taken from MouseEventArgs is relative to the control that raised the event. If a
    ''' control at Left 100 reports X 10, the screen-independent form position is 110. Points stored
    ''' from different controls must be converted with PointToScreen or PointToClient before they
    ''' are subtracted.
    ''' </summary>
    Private ptDragQSL As Point

    ''' <summary>
    ''' Paired by suffix like the fields above, and the same default of 0,0 applies to each unset
    ''' Point.
    ''' </summary>
    Private bQSL1 As Boolean
    ''' <summary>
    ''' Point + Size and Point - Size return new Points and leave the operands as they were. Offset,
    ''' called on this field, changes it in place.
    ''' </summary>
    Private ptQSL1 As Point
    Private bQSL2 As Boolean
    ''' <summary>
    ''' Like the other unset Points, this reads as 0,0. Subtracting it from a real position gives
    ''' that position back unchanged, so a drag computed before bQSL2 is set jumps by the full mouse
    ''' coordinates.
    ''' </summary>
    Private ptQSL2 As Point
    Private bQSL3 As Boolean
    Private ptQSL3 As Point
    Private bQSLLogo As Boolean
    ''' <summary>
    ''' Structure assignment copies. A local copied from ptQSLLogo and then changed leaves this
    ''' field untouched, so the result has to be written back.
    ''' </summary>
    Private ptQSLLogo As Point

    ''' <summary>
    ''' Two more flag and point pairs, matched by suffix, with the same default.
    ''' </summary>
    Private bClipDrag As Boolean
    ''' <summary>
    ''' Both coordinates are Integer, so positions computed from scaled or Single values are
    ''' truncated or rounded when they are stored here.
    ''' </summary>
    Private ptClipDrag As Point
    Private bClip2Drag As Boolean
    Private ptClip2Drag As Point

    ''' <summary>
    ''' The rules for the watchers above apply here too: handlers are attached with AddHandler,
    ''' events come on a pool thread unless SynchronizingObject is set, and one change can arrive as
    ''' several events.
    ''' </summary>
    Private watcher5 As System.IO.FileSystemWatcher
    ''' <summary>
    ''' FileSystemEventArgs.Name is relative to the watcher's Path, and FullPath combines the two.
    ''' With Path C:\in and a file a.jpg, Name is a.jpg and FullPath is C:\in\a.jpg.
    ''' </summary>
    Private watcherEZPix As System.IO.FileSystemWatcher
    ''' <summary>
    ''' Two watchers on one folder each raise their own events on pool threads. No order is
    ''' guaranteed between one watcher's handler and another's.
    ''' </summary>
    Private watcherON As System.IO.FileSystemWatcher
    ''' <summary>
    ''' Disposing a watcher stops its events. A handler already running on a pool thread can still
    ''' finish after the Dispose call returns.
    ''' </summary>
    Private watcherOFF As System.IO.FileSystemWatcher

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every field from here down is Friend WithEvents. In VB a WithEvents field is a property, and
    ''' its setter moves every Handles-bound handler from the old instance to the new one. Assigning
    ''' Nothing therefore drops those handlers, and renaming a field breaks each Handles clause that
    ''' names it. Friend lets any code in the assembly reach these controls, but that access is
    ''' valid only on the UI thread.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Removing a TabPage from TabControl1.TabPages only detaches it. Neither the page nor its
    ''' child controls are disposed, and the same instance can be added back later.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the previous one, so code that keeps
    ''' swapping images in these boxes must dispose the old Bitmap itself.
    ''' </summary>
    Friend WithEvents picRX0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Setting Visible on a TabPage does not hide its tab header. Only removing the page from
    ''' TabPages takes the header away.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents picRX4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Image.FromFile keeps its source file locked until the Image is disposed. The file cannot be
    ''' deleted or overwritten while that Image is shown here. Copying it with New Bitmap(img) and
    ''' disposing the original releases the lock.
    ''' </summary>
    Friend WithEvents picRX3 As System.Windows.Forms.PictureBox
    Friend WithEvents picRX2 As System.Windows.Forms.PictureBox
    Friend WithEvents picRX1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every child control. Each child's Enabled
    ''' then reads False, even though the child's own setting is unchanged.
    ''' </summary>
    Friend WithEvents grDigi As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedChanged is raised when code sets Checked too, not only on a user click. Restoring
    ''' saved settings into this box runs its handlers.
    ''' </summary>
    Friend WithEvents ckShow As System.Windows.Forms.CheckBox
    Friend WithEvents txID As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txDir As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txPass As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txFTP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while nothing is selected, so
    ''' code that reads these combos has to handle that empty case.
    ''' </summary>
    Friend WithEvents cmbFreq As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Setting Checked to the value it already has raises no CheckedChanged, so a handler meant to
    ''' run on load does not fire when the saved value equals the designer default.
    ''' </summary>
    Friend WithEvents ckStart As System.Windows.Forms.CheckBox
    Friend WithEvents ckLang As System.Windows.Forms.CheckBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txMyCall As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ckWho As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Click is also raised by PerformClick, and by the Enter key when this button is the form's
    ''' AcceptButton. A handler cannot tell these apart from a mouse click.
    ''' </summary>
    Friend WithEvents bSaveDigi As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' With DropDownStyle set to DropDown, the user can type text that is not in Items. Text is
    ''' then non-empty while SelectedIndex is -1, so reading SelectedItem alone misses typed values.
    ''' </summary>
    Friend WithEvents cmbDigi As System.Windows.Forms.ComboBox
    Friend WithEvents ckUpload As System.Windows.Forms.CheckBox
    Friend WithEvents txCheck1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons clear each other only among siblings in the same parent container, so moving
    ''' one to another GroupBox takes it out of its group.
    ''' </summary>
    Friend WithEvents rMSK144 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' When the checked button in a group changes, CheckedChanged fires twice: once on the button
    ''' being cleared and once on the one being checked. A single handler bound to both runs twice
    ''' per switch and has to test Checked.
    ''' </summary>
    Friend WithEvents rFT8 As System.Windows.Forms.RadioButton
    Friend WithEvents grPgm As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txLogDir As System.Windows.Forms.TextBox
    Friend WithEvents picRX5 As System.Windows.Forms.PictureBox
    Friend WithEvents txDigiURL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ckUTC As System.Windows.Forms.CheckBox
    Friend WithEvents grSize As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents ckExp As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Items in a ComboBox are often Strings. CInt("") throws InvalidCastException, Val("") returns
    ''' 0, and Val("12px") returns 12. Integer.TryParse reports a failure without throwing.
    ''' </summary>
    Friend WithEvents cmbHeight As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents cmbSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents rWSJT As System.Windows.Forms.RadioButton
    Friend WithEvents rJTDX As System.Windows.Forms.RadioButton
    Friend WithEvents ckQSO As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' A dialog keeps FileName and InitialDirectory on its instance between ShowDialog calls, so
    ''' the next call opens where the last one left off unless these are reset.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Items holds Objects and shows each one's ToString(). SelectedIndex is -1 when nothing is
    ''' selected, and removing items by ascending index inside a loop skips the item that follows
    ''' each removal.
    ''' </summary>
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents rxSNR0 As System.Windows.Forms.Label
    Friend WithEvents rxSNR5 As System.Windows.Forms.Label
    Friend WithEvents rxSNR4 As System.Windows.Forms.Label
    Friend WithEvents rxSNR3 As System.Windows.Forms.Label
    Friend WithEvents rxSNR2 As System.Windows.Forms.Label
    Friend WithEvents rxSNR1 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are System.Windows.Forms timers, so Tick is raised through the message loop on the UI
    ''' thread. Tick handlers can touch controls directly, and ticks never overlap each other. A
    ''' handler that blocks, though, stalls painting and every other timer on this form. Interval
    ''' must be greater than zero, or setting it throws.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A Tick handler that opens a MessageBox or a modal dialog runs a nested message loop, and
    ''' this timer keeps ticking inside it. The handler can therefore be entered again before its
    ''' first call returns, unless the timer is stopped first.
    ''' </summary>
    Friend WithEvents Timer200 As System.Windows.Forms.Timer
    Friend WithEvents lbNo As System.Windows.Forms.Label
    Friend WithEvents ckSame As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Adding many items one at a time repaints the list after each one. Wrapping a batch in
    ''' BeginUpdate and EndUpdate paints once at the end.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Timer messages are low priority and are not queued up. When the UI thread is busy for three
    ''' intervals, one Tick follows, not three, so counting ticks does not measure elapsed time.
    ''' </summary>
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer201 As System.Windows.Forms.Timer
    Friend WithEvents ckRXPop As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the prefix this is a TextBox, and Text is always a String. Any numeric use needs
    ''' parsing that copes with empty or non-numeric input.
    ''' </summary>
    Friend WithEvents stClose As System.Windows.Forms.TextBox
    Friend WithEvents bRefuse As System.Windows.Forms.Button
    Friend WithEvents bName As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The Lines property of a multiline TextBox returns a new array. Changing an element of it
    ''' leaves Text unchanged, so the whole array has to be assigned back. Lines end in vbCrLf, so
    ''' splitting Text on vbLf alone leaves a vbCr on each piece.
    ''' </summary>
    Friend WithEvents txDigi As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents picDigi As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' SelectedIndexChanged is raised when code sets SelectedIndex or clears Items, not only on a
    ''' user click. During a clear, handlers may see SelectedIndex -1.
    ''' </summary>
    Friend WithEvents lstDigi As System.Windows.Forms.ListBox
    Friend WithEvents cmbImage As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbDigiJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This box is an independent TextBox. Nothing in its declaration ties its value to the other
    ''' server boxes, so code that needs them to agree must copy the values itself.
    ''' </summary>
    Friend WithEvents txDigiURLJ As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txIDJ As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txDirJ As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txPassJ As System.Windows.Forms.TextBox
    Friend WithEvents lbxx As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txFTPJ As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents txDigiURLM As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txIDM As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txDirM As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txPassM As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txFTPM As System.Windows.Forms.TextBox
    Friend WithEvents lbNoJ As System.Windows.Forms.Label
    Friend WithEvents lbNoM As System.Windows.Forms.Label
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label's Text can be set freely, but like any control it may only be written on the UI
    ''' thread. A watcher handler has to go through Invoke to update it.
    ''' </summary>
    Friend WithEvents lbOnAir As System.Windows.Forms.Label
    Friend WithEvents Timer23 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTiming As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txJTDX As System.Windows.Forms.TextBox
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents Timer26 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents lbDigiMode As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms. On Cancel, SelectedPath
    ''' keeps its previous value, so the result has to be checked before SelectedPath is used.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents ckNone As System.Windows.Forms.CheckBox
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer22 As System.Windows.Forms.Timer
    Friend WithEvents Timer24 As System.Windows.Forms.Timer
    Friend WithEvents Timer51 As System.Windows.Forms.Timer
    Friend WithEvents Timer52 As System.Windows.Forms.Timer
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents UpSize As System.Windows.Forms.ComboBox
    Friend WithEvents ckDigiSIteSize As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' One ToolTip component serves many controls. Each control's text is registered on the ToolTip
    ''' with SetToolTip and is not stored on the control itself.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txTime As System.Windows.Forms.TextBox
    Friend WithEvents txMax As System.Windows.Forms.TextBox
    Friend WithEvents ckMax As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ckMove As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btGet As System.Windows.Forms.Button
    Friend WithEvents ckTXPop As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Font cannot be changed after it is created. Changing its size or style means building a
    ''' new Font, and a Font built in code holds a GDI handle until it is disposed.
    ''' </summary>
    Friend WithEvents txFont5 As System.Windows.Forms.TextBox
    Friend WithEvents txFont4 As System.Windows.Forms.TextBox
    Friend WithEvents lbMsg5 As System.Windows.Forms.Label
    Friend WithEvents lbMsg4 As System.Windows.Forms.Label
    Friend WithEvents lbMsg3 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents cmbFontMemo As System.Windows.Forms.ComboBox
    Friend WithEvents txFont3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents lbPicture As System.Windows.Forms.Label
    Friend WithEvents lstSlide As System.Windows.Forms.ListBox
    Friend WithEvents ckRX As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txFont2 As System.Windows.Forms.TextBox
    Friend WithEvents txFont1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Transparent BackColor shows only the parent's background behind the control. Sibling
    ''' controls that overlap it are not drawn through it.
    ''' </summary>
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PicRX As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbLogo1 As System.Windows.Forms.Label
    Friend WithEvents lbLogo2 As System.Windows.Forms.Label
    Friend WithEvents rLogo3 As System.Windows.Forms.RadioButton
    Friend WithEvents rLogo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rLogo1 As System.Windows.Forms.RadioButton
    Friend WithEvents PicLogo2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLogo1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents btHisGet As System.Windows.Forms.Button
    Friend WithEvents btHALT As System.Windows.Forms.Button
    Friend WithEvents btTX As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btTrim As System.Windows.Forms.Button
    Friend WithEvents ckMsg5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ckItalic As System.Windows.Forms.CheckBox
    Friend WithEvents ckMsg4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ckMsg3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ckMsg1 As System.Windows.Forms.CheckBox
    Friend WithEvents rRRR2 As System.Windows.Forms.RadioButton
    Friend WithEvents ckMsg2 As System.Windows.Forms.CheckBox
    Friend WithEvents rRRR1 As System.Windows.Forms.RadioButton
    Friend WithEvents txMsg2 As System.Windows.Forms.TextBox
    Friend WithEvents r731 As System.Windows.Forms.RadioButton
    Friend WithEvents rCQ1 As System.Windows.Forms.RadioButton
    Friend WithEvents txMsg1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Saving an Image back to the path it was loaded from with Image.FromFile throws
    ''' ExternalException, because the file is still locked by that same Image. Saving to a new
    ''' path, or from a copy, avoids this.
    ''' </summary>
    Friend WithEvents picTX As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Filter takes description and pattern pairs separated by bars, such as
    ''' "Images|*.jpg;*.png|All|*.*". FilterIndex counts those pairs from 1, not 0.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer12M As System.Windows.Forms.Timer
    Friend WithEvents Timer13M As System.Windows.Forms.Timer
    Friend WithEvents Timer14M As System.Windows.Forms.Timer
    Friend WithEvents Timer11M As System.Windows.Forms.Timer
    Friend WithEvents Timer10M As System.Windows.Forms.Timer
    Friend WithEvents ckRecHTML As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer202 As System.Windows.Forms.Timer
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ckMulti As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Items holds object references, so removing by value removes the first item whose Equals
    ''' matches. Two equal strings cannot be told apart that way.
    ''' </summary>
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents rxSNR As System.Windows.Forms.Label
    Friend WithEvents tbWall As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents picWall As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbWall As System.Windows.Forms.ComboBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents crStart5 As System.Windows.Forms.ComboBox
    Friend WithEvents crStart4 As System.Windows.Forms.ComboBox
    Friend WithEvents crStart3 As System.Windows.Forms.ComboBox
    Friend WithEvents crStart2 As System.Windows.Forms.ComboBox
    Friend WithEvents crStart1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lbW10 As System.Windows.Forms.Label
    Friend WithEvents lbW9 As System.Windows.Forms.Label
    Friend WithEvents lbW8 As System.Windows.Forms.Label
    Friend WithEvents lbW7 As System.Windows.Forms.Label
    Friend WithEvents lbW6 As System.Windows.Forms.Label
    Friend WithEvents picWall10 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall9 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall8 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall7 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall6 As System.Windows.Forms.PictureBox
    Friend WithEvents lbW5 As System.Windows.Forms.Label
    Friend WithEvents lbW4 As System.Windows.Forms.Label
    Friend WithEvents lbW3 As System.Windows.Forms.Label
    Friend WithEvents lbW2 As System.Windows.Forms.Label
    Friend WithEvents lbW1 As System.Windows.Forms.Label
    Friend WithEvents picWall5 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall4 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall3 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall2 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTXY As System.Windows.Forms.PictureBox
    Friend WithEvents picTXW As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Changing Enabled on a System.Windows.Forms.Timer affects only ticks still to come. A Tick
    ''' already running finishes even after the handler stops the timer.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents lbYoniQ As System.Windows.Forms.Label
    Friend WithEvents lbTX As System.Windows.Forms.Label
    Friend WithEvents ckWall As System.Windows.Forms.CheckBox
    Friend WithEvents PicTXAdd As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents rxSNRm As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents lbIcon5 As System.Windows.Forms.Label
    Friend WithEvents picIcon5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbIcon4 As System.Windows.Forms.Label
    Friend WithEvents picIcon4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbIcon3 As System.Windows.Forms.Label
    Friend WithEvents picIcon3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbIcon2 As System.Windows.Forms.Label
    Friend WithEvents lbIcon1 As System.Windows.Forms.Label
    Friend WithEvents picIcon2 As System.Windows.Forms.PictureBox
    Friend WithEvents picIcon1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbHorlizontal As System.Windows.Forms.ComboBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents cmbVertical As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ckFrame As System.Windows.Forms.CheckBox
    Friend WithEvents ckOuter As System.Windows.Forms.CheckBox
    Friend WithEvents cmb3D As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSelectWall As System.Windows.Forms.ComboBox
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents ckNoRef As System.Windows.Forms.CheckBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ckSend As System.Windows.Forms.CheckBox
    Friend WithEvents btUploadMusic As System.Windows.Forms.Button
    Friend WithEvents btHTML As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents btUploadVideo As System.Windows.Forms.Button
    Friend WithEvents btUpload As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    ''' <summary>
    ''' MaxLength, 32767 characters by default, limits only what the user types. Text assigned from
    ''' code is not cut to that length.
    ''' </summary>
    Friend WithEvents txTemplate As System.Windows.Forms.TextBox
    Friend WithEvents btPlayMusic As System.Windows.Forms.Button
    Friend WithEvents btLoadMusic As System.Windows.Forms.Button
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents btPlayVideo As System.Windows.Forms.Button
    Friend WithEvents btLoadVideo As System.Windows.Forms.Button
    Friend WithEvents btWebCheck As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents txDigiURLH As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txIDH As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txDirH As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txPassH As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txFTPH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents lbSlide8 As System.Windows.Forms.Label
    Friend WithEvents lbSlide7 As System.Windows.Forms.Label
    Friend WithEvents lbSlide6 As System.Windows.Forms.Label
    Friend WithEvents lbSlide5 As System.Windows.Forms.Label
    Friend WithEvents picSlide1 As System.Windows.Forms.PictureBox
    Friend WithEvents picSlide5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbSlide4 As System.Windows.Forms.Label
    Friend WithEvents lbSlide3 As System.Windows.Forms.Label
    Friend WithEvents lbSlide2 As System.Windows.Forms.Label
    Friend WithEvents lbSlide1 As System.Windows.Forms.Label
    Friend WithEvents picSlide4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    ''' <summary>
    ''' A ListBox only shows what each item's ToString() returns. Looking up an item by its shown
    ''' text only works when ToString() is unique across the items.
    ''' </summary>
    Friend WithEvents lstSlideMenu As System.Windows.Forms.ListBox
    Friend WithEvents picSlide8 As System.Windows.Forms.PictureBox
    Friend WithEvents picSlide7 As System.Windows.Forms.PictureBox
    Friend WithEvents picSlide2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSlide6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents picSlide3 As System.Windows.Forms.PictureBox
    Friend WithEvents txSlideMenu As System.Windows.Forms.TextBox
    Friend WithEvents txSlide As System.Windows.Forms.TextBox
    Friend WithEvents msgH4 As System.Windows.Forms.TextBox
    Friend WithEvents lbTitle As System.Windows.Forms.Label
    Friend WithEvents lbS8 As System.Windows.Forms.Label
    Friend WithEvents lbS7 As System.Windows.Forms.Label
    Friend WithEvents lbS6 As System.Windows.Forms.Label
    Friend WithEvents lbS5 As System.Windows.Forms.Label
    Friend WithEvents lbS4 As System.Windows.Forms.Label
    Friend WithEvents lbS3 As System.Windows.Forms.Label
    Friend WithEvents lbS2 As System.Windows.Forms.Label
    Friend WithEvents lbS1 As System.Windows.Forms.Label
    Friend WithEvents lbNoH As System.Windows.Forms.Label
    Friend WithEvents lstHTML As System.Windows.Forms.ListBox
    Friend WithEvents lbHTML As System.Windows.Forms.Label
    Friend WithEvents txSave As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents ckMsgH4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckMsgH1 As System.Windows.Forms.CheckBox
    Friend WithEvents rCQH3 As System.Windows.Forms.RadioButton
    Friend WithEvents ckMsgH2 As System.Windows.Forms.CheckBox
    Friend WithEvents rCQH2 As System.Windows.Forms.RadioButton
    Friend WithEvents rCQH4 As System.Windows.Forms.RadioButton
    Friend WithEvents rCQH1 As System.Windows.Forms.RadioButton
    Friend WithEvents TX As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Clipboard methods throw ThreadStateException on a thread that is not STA. Clipboard work
    ''' started from these menu items therefore has to stay on the UI thread.
    ''' </summary>
    Friend WithEvents CopyToClipBora As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txNameH As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txHisH As System.Windows.Forms.TextBox
    Friend WithEvents txSNRH As System.Windows.Forms.TextBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents SeletctedHTML As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RX As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Despite the ck prefix this is a ToolStripMenuItem, not a CheckBox. Its state is in Checked,
    ''' and a click toggles it only when CheckOnClick is set.
    ''' </summary>
    Friend WithEvents ckReject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbWall As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' Changing Items while SelectedIndexChanged is running raises the event again, so a handler
    ''' that refills this combo needs a guard against re-entry.
    ''' </summary>
    Friend WithEvents SelectTXimg As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents msgH3 As System.Windows.Forms.TextBox
    Friend WithEvents ckMsgH3 As System.Windows.Forms.CheckBox
    Friend WithEvents msgH2 As System.Windows.Forms.TextBox
    Friend WithEvents msgH1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents ckRXUpload As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With Multiselect set, FileNames holds every chosen path, and FileName holds only the first
    ''' one.
    ''' </summary>
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lbVideo As System.Windows.Forms.Label
    Friend WithEvents lbMusic As System.Windows.Forms.Label
    ''' <summary>
    ''' When one ContextMenuStrip is attached to several controls, SourceControl tells a menu
    ''' handler which control was right-clicked.
    ''' </summary>
    Friend WithEvents CSS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshCSS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditHTML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToNewFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameHTML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteHTML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EdiitCSSUsed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ckOnlyHis As System.Windows.Forms.CheckBox
    Friend WithEvents btUploadAllImage As System.Windows.Forms.Button
    Friend WithEvents PasteClipBoard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConSlide As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteSlide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ckWMSG As System.Windows.Forms.CheckBox
    Friend WithEvents rUser2 As System.Windows.Forms.RadioButton
    Friend WithEvents rUser1 As System.Windows.Forms.RadioButton
    Friend WithEvents rUser0 As System.Windows.Forms.RadioButton
    Friend WithEvents ckTemplate As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite the r prefix this is a Button, so it has no Checked state and takes no part in any
    ''' radio group.
    ''' </summary>
    Friend WithEvents rRecHTML As System.Windows.Forms.Button
    Friend WithEvents RXM As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem like ckReject above: its state is in Checked, and a click toggles it
    ''' only when CheckOnClick is set.
    ''' </summary>
    Friend WithEvents ckRejectY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents txTXURLMy As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txIDMy As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txDirMy As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txPassMy As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txFTPMy As System.Windows.Forms.TextBox
    Friend WithEvents Timer106 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Also a ToolStripMenuItem, not a CheckBox, despite its ck prefix.
    ''' </summary>
    Friend WithEvents ckReport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Click on a menu item is also raised by its ShortcutKeys while the owning form has focus,
    ''' without the menu being open.
    ''' </summary>
    Friend WithEvents GetReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents ckSecond As System.Windows.Forms.CheckBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents stHTMLClose As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ckReverse As System.Windows.Forms.CheckBox
    Friend WithEvents ckLogo As System.Windows.Forms.CheckBox
    Friend WithEvents CSSList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ckPC As System.Windows.Forms.CheckBox
    Friend WithEvents picQSL As System.Windows.Forms.PictureBox
    Friend WithEvents txQSL2 As System.Windows.Forms.TextBox
    Friend WithEvents txQSL1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents txReptColor As System.Windows.Forms.TextBox
    Friend WithEvents ckQSL As System.Windows.Forms.CheckBox
    Friend WithEvents QSLData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ckQSLHTML As System.Windows.Forms.CheckBox
    Friend WithEvents ckToTX As System.Windows.Forms.CheckBox
    Friend WithEvents QSLDataH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftRight As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripComboBox is a menu item that hosts a ComboBox, which is reachable through its
    ''' ComboBox property. Like a ComboBox, it reports SelectedIndex -1 when nothing is chosen.
    ''' </summary>
    Friend WithEvents cmbLR As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents UpperLower As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The hosted ComboBox is in ComboBox, and a ToolStripComboBox raises its own
    ''' SelectedIndexChanged. Its Items are lost only if the item itself is disposed.
    ''' </summary>
    Friend WithEvents cmbUL As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Digi As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DigiCopyToClipB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteClipRX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageMacro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Macro1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Macro2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Macro3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Macro4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txQSLRemark As System.Windows.Forms.TextBox
    Friend WithEvents txQSLCountry As System.Windows.Forms.TextBox
    Friend WithEvents txQSLCall As System.Windows.Forms.TextBox
    Friend WithEvents ckSetQSL As System.Windows.Forms.CheckBox
    Friend WithEvents locQSL2 As System.Windows.Forms.Label
    Friend WithEvents locQSL3 As System.Windows.Forms.Label
    Friend WithEvents locQSL1 As System.Windows.Forms.Label
    Friend WithEvents picQSLLogo As System.Windows.Forms.PictureBox
    Friend WithEvents MoveUL As System.Windows.Forms.Label
    Friend WithEvents MoveLR As System.Windows.Forms.Label
    Friend WithEvents LoadFormat As System.Windows.Forms.Button
    Friend WithEvents SaveFormat As System.Windows.Forms.Button
    Friend WithEvents cmbFormat As System.Windows.Forms.ComboBox
    Friend WithEvents ckWallOnly As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSlide As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents OpenLogoFolderT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents UseMyServer2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbMyServer2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents lbNo2 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents picHTML As System.Windows.Forms.PictureBox
    Friend WithEvents btMusic As System.Windows.Forms.Button
    Friend WithEvents btVideo As System.Windows.Forms.Button
    Friend WithEvents VideoDonload As System.Windows.Forms.CheckBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents RXTabCopyToClip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoReceiveMyself As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents ckCursor As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents txDigiN4 As System.Windows.Forms.TextBox
    Friend WithEvents txDigiN3 As System.Windows.Forms.TextBox
    Friend WithEvents txDigiN2 As System.Windows.Forms.TextBox
    Friend WithEvents txDigiN1 As System.Windows.Forms.TextBox
    Friend WithEvents lbDigi4 As System.Windows.Forms.Label
    Friend WithEvents lbDigi3 As System.Windows.Forms.Label
    Friend WithEvents lbDigi2 As System.Windows.Forms.Label
    Friend WithEvents lbDigi1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbWallSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents picWallCheck As System.Windows.Forms.PictureBox
    Friend WithEvents ckCut As System.Windows.Forms.CheckBox
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents RXDisplaySize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RXSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbS4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS1 As System.Windows.Forms.ComboBox
    Friend WithEvents ckSound As System.Windows.Forms.CheckBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents NoDisplaySame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents ckEZPix As System.Windows.Forms.CheckBox
    Friend WithEvents txEZPix As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txEZID As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents txEZURL As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txEZPass As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txEZFTP As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents txEZHisURL As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txEZReport As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txEZCall As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents cmbS5 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents ckMySound As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' points at it.
    ''' </summary>
    Friend WithEvents MenuRX As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PasteClipboardToRX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Clipboard.GetImage returns Nothing when the clipboard holds no image, so code pasting into
    ''' this box has to test for that before it assigns or measures the image.
    ''' </summary>
    Friend WithEvents picRXClip As System.Windows.Forms.PictureBox
    Friend WithEvents ckClipOn As System.Windows.Forms.CheckBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents txEZOnAir As System.Windows.Forms.TextBox
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents btGMSKUP As System.Windows.Forms.Button
    Friend WithEvents CkMakeLog As System.Windows.Forms.CheckBox
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    ''' <summary>
    ''' RotateFlip changes the Bitmap in place, and it swaps Width and Height for 90-degree turns. A
    ''' PictureBox does not notice the change, so it needs Invalidate or Refresh to repaint.
    ''' </summary>
    Friend WithEvents RotateRight90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RotateLeft90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents gAnime As System.Windows.Forms.GroupBox
    Friend WithEvents btUploadGIF As System.Windows.Forms.Button
    Friend WithEvents btLoadGif As System.Windows.Forms.Button
    ''' <summary>
    ''' A PictureBox animates a multi-frame GIF by itself, and it keeps reading frames from the
    ''' Image while it is shown. That Image must not be disposed, or its stream closed, while it is
    ''' displayed.
    ''' </summary>
    Friend WithEvents picGIF As System.Windows.Forms.PictureBox
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents CkGIFDisp As System.Windows.Forms.CheckBox
    Friend WithEvents picRXClip2 As System.Windows.Forms.PictureBox
    Friend WithEvents ckClipOn2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents CkGIFStop As System.Windows.Forms.CheckBox
    Friend WithEvents ResizeImage As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Drawing an Image into a new Bitmap of another size leaves the source untouched. Both bitmaps
    ''' then hold GDI+ memory until each is disposed.
    ''' </summary>
    Friend WithEvents ResizeJPGImage As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the tx prefix this is a Label, so it is display-only and the user cannot type into
    ''' it.
    ''' </summary>
    Friend WithEvents txGifSize As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents lbRXSize As System.Windows.Forms.Label
    Friend WithEvents ShowRXLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btGIFSend As System.Windows.Forms.Button
    Friend WithEvents grRXHTML As System.Windows.Forms.GroupBox
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents cmbHTMLRX As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents ckGMSKHTML As System.Windows.Forms.CheckBox
    Friend WithEvents picGMSKHTML As System.Windows.Forms.PictureBox
    Friend WithEvents btImageHTML As System.Windows.Forms.Button
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents btUploadGIFwMp3 As System.Windows.Forms.Button
    Friend WithEvents Button10wMP3 As System.Windows.Forms.Button
    Friend WithEvents ckRecMP3 As System.Windows.Forms.CheckBox
    Friend WithEvents DownloadVideoAndMusic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents MusicPlayTimeSec As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripTextBox returns its contents as a String, so a numeric reading needs a parse that
    ''' handles empty or non-numeric text.
    ''' </summary>
    Friend WithEvents txMusicPlayTime As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents txGifFont As System.Windows.Forms.TextBox
    Friend WithEvents txGifFont2 As System.Windows.Forms.TextBox
    Friend WithEvents ckUpGif As System.Windows.Forms.CheckBox
    Friend WithEvents DataCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ReceiveGIFOnRX As System.Windows.Forms.CheckBox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents ckEvenJP As System.Windows.Forms.CheckBox
    Friend WithEvents btUpRX As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents txGifFont12 As System.Windows.Forms.TextBox
    Friend WithEvents txGifFont10 As System.Windows.Forms.TextBox
    Friend WithEvents picDigi2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents cmbMaxSize As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Double.Parse uses the current culture. Under a culture whose decimal mark is a comma, "35.5"
    ''' parses as 355. CultureInfo.InvariantCulture, reachable by its short name through the Imports
    ''' of System.Globalization.CultureInfo, keeps the dot as the decimal mark.
    ''' </summary>
    Friend WithEvents txLongitude As System.Windows.Forms.TextBox
    Friend WithEvents txLatitude As System.Windows.Forms.TextBox
    Friend WithEvents txEZOM As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents cmbS6 As System.Windows.Forms.ComboBox
    Friend WithEvents BtSoundLoad As System.Windows.Forms.Button
    Friend WithEvents BtSoundSave As System.Windows.Forms.Button
    Friend WithEvents lbEZOnAir As System.Windows.Forms.Label
    Friend WithEvents CkTX As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CkHybrid As System.Windows.Forms.CheckBox
    Friend WithEvents SendReceivingReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RDeleAll As System.Windows.Forms.RadioButton
    Friend WithEvents RDeleNo As System.Windows.Forms.RadioButton
    Friend WithEvents RDeleImage1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents CkAddEZPix As System.Windows.Forms.CheckBox
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents cmbEZTimming As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Lb29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' On Cancel, Color keeps its previous value, so the DialogResult has to be checked before
    ''' Color is applied.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents cmbGMSKBack As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbGMSKButton As System.Windows.Forms.ComboBox
    Friend WithEvents btIMGHTCheck As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents CkEZUploadDigi As System.Windows.Forms.CheckBox
    Friend WithEvents CmbEZDigi As System.Windows.Forms.ComboBox
    Friend WithEvents SendNoImg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbMyServer As System.Windows.Forms.ComboBox
    Friend WithEvents BtMySave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents CmbVideoRX As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ckPeanut As System.Windows.Forms.CheckBox
    Friend WithEvents lbCKFile As System.Windows.Forms.Label
    Friend WithEvents lbTXSize As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolStripMenuItem whose state is in Checked, not a CheckBox.
    ''' </summary>
    Friend WithEvents CkGMSKOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents cmbGMSKMoji As System.Windows.Forms.ComboBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents cmbGMSKButtonMoji As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents CmbAdd As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents CmbGMSKText As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents CmbGMSKTextMoji As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons group by parent container, so RIE11 and RIE7 clear each other only while they
    ''' share the same GroupBox.
    ''' </summary>
    Friend WithEvents RIE11 As System.Windows.Forms.RadioButton
    Friend WithEvents CkHTMLTab As System.Windows.Forms.CheckBox
    Friend WithEvents RIE7 As System.Windows.Forms.RadioButton
    Friend WithEvents CkAnimation As System.Windows.Forms.CheckBox
    Friend WithEvents CkUseSlide As System.Windows.Forms.CheckBox
    Friend WithEvents CkWallPaper As System.Windows.Forms.CheckBox
    Friend WithEvents ckDispDigi As System.Windows.Forms.CheckBox
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Cmbmpx As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Cmbmpy As System.Windows.Forms.ComboBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents btUploadVideoGMSK As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Stop followed by Start restarts the full Interval, so a timer that is restarted on every
    ''' event may never tick while those events keep arriving.
    ''' </summary>
    Friend WithEvents Timer21 As System.Windows.Forms.Timer
    Friend WithEvents btUploadGMSK As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    ''' <summary>
    ''' Path.GetExtension keeps the leading dot and the original case: it returns ".JPG" for
    ''' "a.JPG". Matching it against text typed here needs the dot handled and a case-insensitive
    ''' comparison.
    ''' </summary>
    Friend WithEvents txExtension As System.Windows.Forms.TextBox
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents lstOthers As System.Windows.Forms.ListBox
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents CkSpecial As System.Windows.Forms.CheckBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image here leaves the old one undisposed, and if it came from Image.FromFile
    ''' its file stays locked until that Image is disposed.
    ''' </summary>
    Friend WithEvents PicSomething As System.Windows.Forms.PictureBox
    Friend WithEvents Button68 As System.Windows.Forms.Button
    ''' <summary>
    ''' Text is returned exactly as typed, spaces included. " .png" does not equal ".png" unless the
    ''' value is trimmed before use.
    ''' </summary>
    Friend WithEvents txOutExt As System.Windows.Forms.TextBox

End Class
