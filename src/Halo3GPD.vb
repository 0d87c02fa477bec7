Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Halo3GPD
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Variables"
    ''' <summary>
    ''' Declares the state of the settings editor window. It holds the DotNetBar and Windows Forms
    ''' controls that make up the panels, labels, buttons, check boxes, text boxes and drop-down
    ''' lists, plus plain fields for the opened profile data, its package and stream, and working
    ''' copies of the options. Controls are declared WithEvents so handlers can bind to them through
    ''' Handles clauses, and Visual Basic moves those bindings to the new object whenever one of
    ''' these fields is reassigned. Every member but FileFromUSB is Friend or Private, so this state
    ''' is shared across the class and, for Friend members, the assembly. Until assigned, reference
    ''' fields hold Nothing, numbers hold zero and Booleans hold False.
    ''' </summary>
    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Each ComboItem is one entry of a ComboBoxEx list. Keeping it in its own field lets code pick
    ''' or recognise that exact entry by reference rather than by index or text. WithEvents on an
    ''' item matters only for events that some Handles clause names.
    ''' </summary>
    Friend WithEvents comboItem184 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem186 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem185 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem181 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem180 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem183 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem182 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' A drop-down list. ComboBoxEx derives from the Windows Forms ComboBox, so SelectedIndex is
    ''' minus one while nothing is chosen, and any code that reads a selection must allow for that
    ''' case.
    ''' </summary>
    Friend WithEvents comboBoxEx15 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem188 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem187 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem190 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem189 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem169 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem170 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem171 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem168 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem165 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem166 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem167 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem172 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem177 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem178 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem179 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem176 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem173 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem174 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem175 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem154 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem155 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem156 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem153 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem150 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem151 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem152 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem157 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' A LabelX only shows caption text beside a control. Changing its Text alters what the user
    ''' sees and holds no setting value.
    ''' </summary>
    Friend WithEvents labelX12 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Setting SelectedIndex or SelectedItem from code raises SelectedIndexChanged just as a user's
    ''' choice does. So a handler bound to this box through WithEvents also runs while values are
    ''' being loaded into it, not only on user edits.
    ''' </summary>
    Friend WithEvents comboBoxEx14 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents labelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboItem158 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem159 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem160 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem139 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem140 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem141 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem138 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem135 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem136 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem137 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem142 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem147 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem148 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem149 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem146 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem143 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem144 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem145 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem164 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem216 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem217 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem218 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem215 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem212 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem213 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem214 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem219 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem222 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem223 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem224 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem221 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem220 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboBoxEx18 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem201 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem202 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem203 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem200 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem197 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem198 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem199 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem204 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem209 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem210 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem211 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem208 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem205 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem206 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem207 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem225 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem245 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem246 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem247 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem244 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem241 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem242 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem243 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem248 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem161 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem162 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem163 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' A list shows only the ComboItem objects added to its Items collection. An item field that
    ''' was never added to any list exists in memory but never appears on screen.
    ''' </summary>
    Friend WithEvents comboBoxEx16 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem249 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem250 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboItem230 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem231 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem232 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem229 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem226 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem227 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem228 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem233 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem238 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem239 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem240 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem237 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem234 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem235 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem236 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboBoxEx7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboBoxEx6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboBoxEx8 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboBoxEx9 As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' These three fields hold a number as two strings and as an Integer. Nothing here keeps them
    ''' in step, so code that changes one must update the others itself.
    ''' </summary>
    Friend FileNumberStringCorrect As String
    Friend FileNumberString As String
    ''' <summary>
    ''' Starts at zero. Integer tops out at 2,147,483,647, so converting a longer digit string such
    ''' as "3000000000" with CInt or Integer.Parse throws OverflowException instead of wrapping.
    ''' </summary>
    Friend FileNumberStringInt As Integer
    ''' <summary>
    ''' Holds the profile data as a PackageX GameGPD object. It stays Nothing until assigned, so
    ''' reaching any member through it before then throws NullReferenceException.
    ''' </summary>
    Friend GameGPD As PackageX.Profile.GameGPD
    ''' <summary>
    ''' A ButtonItem is a command hosted in an item container such as a Bar, not a free-standing
    ''' control. WithEvents exposes its Click event to handlers.
    ''' </summary>
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Holds the opened STFSContentPackage. Because it is a field rather than a local, the package
    ''' stays reachable for the life of the form, across separate event handlers.
    ''' </summary>
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    ''' <summary>
    ''' A Stream keeps its underlying file or device handle until Close or Dispose is called.
    ''' Reassigning this field does not close the stream it held before, so whoever replaces it must
    ''' close the old one first or the handle stays open.
    ''' </summary>
    Friend ContentInStream As System.IO.Stream
    ''' <summary>
    ''' Private, so it is visible only inside this class, including its other partial declarations.
    ''' It is Nothing until an array is assigned, and reading Length or indexing it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private GameOptions As EditableGamePlayOption()
    ''' <summary>
    ''' A Byte array whose length is set when it is created. In Visual Basic, New Byte(3) {} makes
    ''' four zeroed elements indexed 0 to 3, because the bound given is the last index, not the
    ''' count.
    ''' </summary>
    Friend Updated As Byte()
    ''' <summary>
    ''' Elements of a new Boolean array start False. Arrays have a fixed length: ReDim Preserve
    ''' copies into a new array, and any other variable still holding the old array keeps seeing the
    ''' old length and values.
    ''' </summary>
    Friend GPDUpdated As Boolean()
    ''' <summary>
    ''' A plain Boolean field rather than a control, so changing it does not by itself change
    ''' anything shown on screen.
    ''' </summary>
    Friend VOIPEnabled As Boolean
    ''' <summary>
    ''' Assigning one array variable to another shares a single array rather than copying it. A
    ''' backup made that way changes along with the original, so an independent snapshot needs Clone
    ''' or Array.Copy into a new array.
    ''' </summary>
    Friend BackupGPDSettings As Byte()
    ''' <summary>
    ''' A second array of the same element type as GameOptions. The two refer to different arrays
    ''' only when each is given its own array; assigning one to the other makes them the same array.
    ''' </summary>
    Private GameOptionsNew As EditableGamePlayOption()
    Private GameOption As EditableGamePlayOptionMem()
    ''' <summary>
    ''' Raw settings bytes. Stream.Read may return fewer bytes than requested, so filling this
    ''' buffer from a stream such as ContentInStream takes a loop that runs until the total read
    ''' reaches the length or Read returns zero.
    ''' </summary>
    Friend ProfileSettingsBuffer As Byte()
    Friend WithEvents comboBoxEx2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents labelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents labelX6 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A standard PictureBox. Assigning a new Image does not dispose the one it replaces, so code
    ''' that swaps images repeatedly keeps the old bitmaps alive unless it disposes them itself.
    ''' </summary>
    Friend WithEvents pictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A PanelEx is a container. Hiding, disabling or moving it does the same to every control
    ''' placed inside it, so a whole group of settings can be switched together through its panel.
    ''' </summary>
    Friend WithEvents panelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents panelEx4 As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' CheckBoxX raises CheckedChanged when code sets Checked as well as when the user clicks.
    ''' Writing a loaded value into it therefore runs the same handlers as a user change.
    ''' </summary>
    Friend WithEvents checkBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' TextBoxX builds on the Windows Forms TextBox, so its Text is always a String. A number typed
    ''' here must be parsed, and parsing fails on empty or non-numeric input unless TryParse is
    ''' used.
    ''' </summary>
    Friend WithEvents textBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents labelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents labelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboItem126 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem127 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem128 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem125 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem122 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem123 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem124 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem129 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem134 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboBoxEx13 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem133 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem130 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem131 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem132 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem119 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem120 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem121 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem118 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem116 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem117 As DevComponents.Editors.ComboItem
    Friend WithEvents comboBoxEx11 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboBoxEx10 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboBoxEx12 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents labelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboItem196 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem382 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem383 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem384 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem381 As DevComponents.Editors.ComboItem
    Friend WithEvents comboBoxEx19 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem379 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem380 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem385 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem390 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem391 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem392 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem389 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem386 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem387 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem388 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' ButtonX raises Click once for every press. Whatever a bound handler does runs again in full
    ''' on each repeated press.
    ''' </summary>
    Friend WithEvents UnlockAllonLegendaryButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents checkBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' A second ButtonX with its own Click event. Handlers for the two buttons are independent, so
    ''' pressing one does not trigger the other's work.
    ''' </summary>
    Friend WithEvents UnlockAllSkullsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents UnlockAllonLegendaryButtonPanelE As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DescriptionTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents labelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboItem253 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem254 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem255 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem252 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboBoxEx22 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem251 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem256 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem261 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem262 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem263 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem260 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem257 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem258 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem259 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem408 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem397 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem398 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem399 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem396 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem393 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem394 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem395 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem400 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem405 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem406 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem407 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem404 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem401 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem402 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem403 As DevComponents.Editors.ComboItem
    Friend WithEvents comboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' Holds a group of controls. Like every PanelEx, its Visible and Enabled settings pass down to
    ''' all controls inside it.
    ''' </summary>
    Friend WithEvents SkullsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents labelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents labelX1 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Its choice is read through SelectedIndex or SelectedItem. SelectedIndex runs from 0 to
    ''' Items.Count - 1; with five entries, for example, the valid values are 0 to 4, and -1 means
    ''' nothing is chosen.
    ''' </summary>
    Friend WithEvents MissionStartCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SkullsLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    ''' <summary>
    ''' A toolbar command like OpenFileButton and CloseFileButton. Each ButtonItem raises its own
    ''' Click, and nothing in these declarations disables one while another's work is running.
    ''' </summary>
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Holds components that have no window of their own. Disposing this container disposes every
    ''' component added to it, which is how such components are released together with the form.
    ''' </summary>
    Friend components As System.ComponentModel.IContainer
    ''' <summary>
    ''' A DotNetBar toolbar that hosts ButtonItem and LabelItem entries. Those items are not
    ''' Controls, so they do not appear in the form's Controls collection and must be reached
    ''' through their own fields or the bar's Items.
    ''' </summary>
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PlayerLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents PlayerPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SkullsLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PlayerLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CampaignLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CampaignLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents CampaignPanel As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' A ComboBoxEx whose field name is All. A Handles clause refers to its events through that
    ''' name, for example All.SelectedIndexChanged.
    ''' </summary>
    Friend WithEvents All As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' SelectedItem returns the ComboItem object itself. Comparing it with one of the item fields
    ''' by using Is matches only that very instance, not another entry with the same text.
    ''' </summary>
    Friend WithEvents comboBoxEx4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents UnlockAllSkullsButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DescriptionLabel As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Items can be added or removed at run time. Removing an earlier entry shifts the index of
    ''' every later one down by one, so any mapping from a selected index to a stored value must
    ''' follow the list's current order.
    ''' </summary>
    Friend WithEvents comboBoxEx5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' A drop-down list like the others. When a handler is shared by several boxes, its sender
    ''' argument tells which box raised the event.
    ''' </summary>
    Friend WithEvents rallyPointAlpha As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents labelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents labelX3 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Setting Enabled to False stops the user from changing the choice, but code can still set
    ''' SelectedIndex, and the change events still fire when it does.
    ''' </summary>
    Friend WithEvents comboBoxEx3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem327 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem328 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem329 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem326 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem323 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem324 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem325 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem330 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem335 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem336 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem337 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem334 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem331 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem332 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem333 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem322 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem311 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem312 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem313 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem310 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem307 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem308 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem309 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem314 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem319 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem320 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem321 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem318 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem315 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem316 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem317 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem358 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem359 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem360 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem357 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem354 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem355 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem356 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboItem193 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem194 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem195 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem192 As DevComponents.Editors.ComboItem
    Friend WithEvents labelX16 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' DropDownStyle decides whether the user may type free text. With DropDownList only listed
    ''' entries can be chosen; otherwise Text may hold a value that matches no ComboItem while
    ''' SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents comboBoxEx17 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem191 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem353 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem342 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem343 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem344 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem341 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem338 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem339 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem340 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem345 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem350 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem351 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem352 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem349 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem346 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem347 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem348 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem364 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem365 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem366 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem363 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem280 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem361 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem362 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem367 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem372 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem373 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem374 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem371 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem368 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem369 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem370 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem279 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem268 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem269 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem270 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem267 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem264 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem265 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem266 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem271 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem276 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem277 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem278 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem275 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem272 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem273 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem274 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem296 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem297 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem298 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem295 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem292 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem293 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem294 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem299 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem304 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem305 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem306 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem303 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem300 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem301 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem302 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem291 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' A Handles clause needs a WithEvents field of exactly this name. Renaming this field or
    ''' removing WithEvents stops any handler that names it from compiling.
    ''' </summary>
    Friend WithEvents comboBoxEx21 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents comboItem281 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem282 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem378 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem375 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem376 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem377 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem283 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem288 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem289 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem290 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem287 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem284 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem285 As DevComponents.Editors.ComboItem
    Friend WithEvents comboItem286 As DevComponents.Editors.ComboItem
#End Region

End Class
