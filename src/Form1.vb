Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents turns each of these fields into a property, so the Handles clauses attached to it
    ''' stay with the field. Assigning a new menu item unhooks the handlers from the old object and
    ''' hooks them to the new one, and assigning Nothing detaches them all. Friend makes the field
    ''' readable and writable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents 基本設定ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem raises Click even when it also owns DropDownItems. A parent item's Click
    ''' handler therefore runs on every press, including when the user only wants to open its
    ''' submenu.
    ''' </summary>
    Friend WithEvents ウィンドウサイズ初期化ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents リストで画像表示ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Nothing in a ToolStripMenuItem groups it with a sibling. Checking this item leaves
    ''' 表示しないToolStripMenuItem unchanged unless code clears it, and Checked toggles on its own only
    ''' when CheckOnClick is True.
    ''' </summary>
    Friend WithEvents 表示するToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 表示しないToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ツールToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Setting a menu item's Enabled to False also stops its Click and ShortcutKeys from firing.
    ''' Hiding an item with Visible = False does the same, because a hidden or disabled item never
    ''' raises Click.
    ''' </summary>
    Friend WithEvents 送料自動入力表作成ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ヤフーログイン As ToolStripMenuItem
    Friend WithEvents ヤフーログアウトToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 銀行ログインToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A Button raises Click for a mouse press, for Space while it has focus, for Enter when it is
    ''' the form's AcceptButton, and for PerformClick. A disabled or hidden button ignores all of
    ''' these, so Enabled is enough to block its action.
    ''' </summary>
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    ''' <summary>
    ''' Setting Visible = False on a TabPage does not remove its tab header. To hide a page it has
    ''' to be taken out of its TabControl's TabPages collection and added back later, and adding it
    ''' back puts it at the end unless Insert is used.
    ''' </summary>
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    ''' <summary>
    ''' Disabling a GroupBox disables every control inside it. Each child's Enabled then reads False
    ''' even though its own setting is unchanged, and it returns to its own setting when the group
    ''' is enabled again.
    ''' </summary>
    Friend WithEvents GroupBox3 As GroupBox
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is selected. SelectedIndexChanged also fires for code that
    ''' sets SelectedIndex and when a DataSource is attached, so its handler can run during form
    ''' setup, before the user has touched the list.
    ''' </summary>
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    ''' <summary>
    ''' Checked returns True for both Checked and Indeterminate, so a ThreeState box in the
    ''' Indeterminate state looks the same as a checked one unless code reads CheckState.
    ''' </summary>
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents Button42 As Button
    ''' <summary>
    ''' An ampersand in Label.Text is taken as a mnemonic marker while UseMnemonic is True. For
    ''' example, "A&amp;B" displays as "AB" with the B underlined, so text that contains a literal
    ''' ampersand has to double it as "&amp;&amp;".
    ''' </summary>
    Friend WithEvents Label47 As Label
    ''' <summary>
    ''' TextBox.Text never returns Nothing; an empty box gives "". TextChanged fires for assignments
    ''' made in code as well as for typing, so a handler that writes to another box can set off that
    ''' box's handler in turn.
    ''' </summary>
    Friend WithEvents TextBox23 As TextBox
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes. A value assigned to Text in code can be
    ''' longer than MaxLength and is kept in full.
    ''' </summary>
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox26 As TextBox
    ''' <summary>
    ''' Integer.TryParse accepts only the ASCII digits 0 to 9, so full-width input such as "１２０"
    ''' fails and leaves the result at 0. CInt("") throws InvalidCastException, so an empty box
    ''' cannot be converted directly.
    ''' </summary>
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox5 As TextBox
    ''' <summary>
    ''' A GroupBox draws its Text in its top border, and the same ampersand mnemonic rule applies
    ''' there as for labels.
    ''' </summary>
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Button20 As Button
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Button22 As Button
    ''' <summary>
    ''' CheckedChanged fires only when Checked flips between True and False. A ThreeState move from
    ''' Checked to Indeterminate changes CheckState but leaves Checked True, so only
    ''' CheckStateChanged reports it.
    ''' </summary>
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TextBox15 As TextBox
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the previous one, which stays in
    ''' memory until it is disposed or collected. An Image made with Image.FromFile keeps its file
    ''' locked until that Image is disposed.
    ''' </summary>
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents TextBox4 As TextBox
    ''' <summary>
    ''' Controls inside a GroupBox are laid out relative to the group's client area. Moving the
    ''' group moves them all, and Anchor works from the group's edges, not the form's.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    ''' <summary>
    ''' When Multiline is True, Lines splits Text at line breaks and returns a new array on each
    ''' read. Editing that array does nothing to the box until it is assigned back to Lines.
    ''' </summary>
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    ''' <summary>
    ''' Every Button declared in this class gets its Click behavior only through Handles clauses or
    ''' AddHandler. Because of WithEvents, replacing the Button object at run time moves any
    ''' Handles-bound handler to the new instance.
    ''' </summary>
    Friend WithEvents Button49 As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents Button19 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents Label34 As Label
    ''' <summary>
    ''' Docked children of a Panel are laid out in reverse z-order, so the control at the back of
    ''' the z-order takes its edge first. Reordering the children with BringToFront or SendToBack
    ''' changes which docked control takes which space.
    ''' </summary>
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents GroupBox4 As GroupBox
    ''' <summary>
    ''' Label.AutoSize grows the label to fit its Text. Long text can therefore push past
    ''' neighbouring controls instead of wrapping, unless AutoSize is False and the label has a
    ''' fixed size.
    ''' </summary>
    Friend WithEvents Label3 As Label
    ''' <summary>
    ''' The Text of a MaskedTextBox includes or drops literals and prompt characters according to
    ''' TextMaskFormat. The same applies to the other MaskedTextBox fields, so parse their Text with
    ''' that setting in mind.
    ''' </summary>
    Friend WithEvents MaskedTextBox10 As MaskedTextBox
    ''' <summary>
    ''' This typed DataSet is shared by every table adapter and BindingSource on the form. An
    ''' adapter whose ClearBeforeFill is left at its default of True empties its table before each
    ''' Fill.
    ''' </summary>
    Friend WithEvents GarvetecDatasDataSet As GarvetecDatasDataSet
    ''' <summary>
    ''' While the bound list is empty, Current is Nothing, Position is -1 and Count is 0. Code that
    ''' reads fields from Current must first check Count or Position.
    ''' </summary>
    Friend WithEvents 取引中BindingSource As BindingSource
    Friend WithEvents InProgressTradeTableAdapter As ZalvaZo.OleDbTableAdapter3
    ''' <summary>
    ''' UpdateAll writes only the tables whose adapter property is set on this manager. It runs them
    ''' in one transaction, so one failing row rolls back the whole batch.
    ''' </summary>
    Friend WithEvents TableAdapterManager As ZalvaZo.TableAdapterManager
    ''' <summary>
    ''' MaskCompleted stays False while any required mask position is empty. When ValidatingType is
    ''' set, TypeValidationCompleted reports whether the text converts to that type, and it runs
    ''' when the control loses focus.
    ''' </summary>
    Friend WithEvents MaskedTextBox1 As MaskedTextBox
    ''' <summary>
    ''' Edits made in controls bound through a BindingSource reach the underlying DataRow only when
    ''' the binding validates them or EndEdit is called. An adapter Update called before that step
    ''' does not see the pending edit.
    ''' </summary>
    Friend WithEvents DGV1BindingSource As BindingSource
    Friend WithEvents Grid1TableAdapter As ZalvaZo.Dgv1TableAdapter
    ''' <summary>
    ''' Each BindingSource keeps its own Position, so this one and DGV1BindingSource can stand on
    ''' different rows even over the same list.
    ''' </summary>
    Friend WithEvents DGV1BindingSource1 As BindingSource
    ''' <summary>
    ''' Sort takes a string such as "Column ASC, Other DESC" and works only when the underlying list
    ''' supports sorting, as a DataView does. On a text column the order is by string, so "10" sorts
    ''' before "9".
    ''' </summary>
    Friend WithEvents DGVsortBindingSource As BindingSource
    Friend WithEvents SortedGridTableAdapter As AppConfig
    ''' <summary>
    ''' When this source wraps a DataTable, Filter uses DataColumn expression syntax. String
    ''' literals go in single quotes, and a quote inside a value has to be doubled, so the value
    ''' it's becomes 'it''s'.
    ''' </summary>
    Friend WithEvents UserInfoBindingSource As BindingSource
    Friend WithEvents UserInfoTableAdapter As ZalvaZo.UserInfoTableAdapter
    ''' <summary>
    ''' ResetBindings(False) makes every bound control read its values again. This matters after the
    ''' underlying data has changed in a way that raises no list change, for example when
    ''' RaiseListChangedEvents is off.
    ''' </summary>
    Friend WithEvents User項目SetC3BindingSource As BindingSource
    Friend WithEvents UserSetC3TableAdapter As ZalvaZo.UserSetC3TableAdapter
    Friend WithEvents Label44 As Label
    ''' <summary>
    ''' Each of these boxes holds its own Text, and none of them updates the others. Any link
    ''' between them exists only in code that copies values across, so that code has to run again
    ''' after any of them changes.
    ''' </summary>
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents User項目SetC1BindingSource As BindingSource
    Friend WithEvents UserSetC1TableAdapter As ZalvaZo.UserSetC1TableAdapter
    Friend WithEvents User項目SetC2BindingSource As BindingSource
    ''' <summary>
    ''' For a DataView-backed source, RemoveCurrent deletes the DataRow behind the current row. A
    ''' row that is not Added stays in the table in the Deleted state until an adapter Update and
    ''' AcceptChanges, and reading its fields in the meantime throws
    ''' DeletedRowInaccessibleException.
    ''' </summary>
    Friend WithEvents 取引完了BindingSource As BindingSource
    Friend WithEvents CompletedTradeTableAdapter As RecordTableAdapter2
    ''' <summary>
    ''' Position changes on this source raise PositionChanged and CurrentChanged. CurrentChanged
    ''' also fires when the list is refilled, even if Position stays the same, so handlers on it run
    ''' after every Fill.
    ''' </summary>
    Friend WithEvents User項目SetBindingSource As BindingSource
    Friend WithEvents UserSetTableAdapter As ZalvaZo.UserItemSetTableAdapter
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Label55 As Label
    ''' <summary>
    ''' Buttons placed inside a Panel share the panel's Enabled and Visible state. Disabling Panel11
    ''' blocks every button inside it, whatever each button's own Enabled value is.
    ''' </summary>
    Friend WithEvents Button41 As Button
    Friend WithEvents MaskedTextBox12 As MaskedTextBox
    Friend WithEvents MaskedTextBox11 As MaskedTextBox
    ''' <summary>
    ''' RadioButtons with AutoCheck on exclude each other only when they share the same parent
    ''' container. RadioButton1 and RadioButton2 behave as one group only if they sit in the same
    ''' Panel or GroupBox, and CheckedChanged fires twice per switch, once for the button that
    ''' clears and once for the one that sets.
    ''' </summary>
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Button40 As Button
    ''' <summary>
    ''' Reading Text during a KeyPress handler gives the value before the key is applied. The new
    ''' text is visible only once TextChanged fires.
    ''' </summary>
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Button39 As Button
    Friend WithEvents Panel10 As Panel
    ''' <summary>
    ''' Setting DialogResult on a Button to anything other than None closes a modal form when it is
    ''' clicked, after its Click handler has run.
    ''' </summary>
    Friend WithEvents Button34 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents User項目SetC4BindingSource As BindingSource
    Friend WithEvents User項目SetC4TableAdapter As ZalvaZo.UserSetC4TableAdapter
    Friend WithEvents DGV2BindingSource As BindingSource
    Friend WithEvents Button21 As Button
    ''' <summary>
    ''' SourceControl gives the control that opened the strip. That is how one strip assigned to
    ''' several controls can tell which control was right-clicked, and it can be Nothing when the
    ''' strip is shown by calling Show directly.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 取引ナビすべて巡回ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Each of these BindingSources keeps its own Position, Filter and Sort. Moving or filtering
    ''' one leaves the others unchanged, even when they sit over the same table.
    ''' </summary>
    Friend WithEvents 完了ナビCBindingSource As BindingSource
    Friend WithEvents 完了ナビDBindingSource As BindingSource
    Friend WithEvents 完了ナビMBindingSource As BindingSource
    Friend WithEvents 取引ナビCBindingSource As BindingSource
    Friend WithEvents 取引ナビDBindingSource As BindingSource
    Friend WithEvents 取引ナビMBindingSource As BindingSource
    Friend WithEvents Panel7 As Panel
    ''' <summary>
    ''' SizeMode decides how the Image fits. Normal clips it at the top-left, StretchImage ignores
    ''' the aspect ratio, and Zoom keeps the ratio, leaving empty bands on two sides.
    ''' </summary>
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents 送信メッセージ設定ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Items appear only when the strip is set as some control's ContextMenuStrip or shown in code.
    ''' Its Opening event can be cancelled to stop the menu from showing, for example when no row is
    ''' selected.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents 連絡先支払い発送などToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 入金を確認しましたToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 商品を発送しましたToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents その他ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 掲示板BindingSource As BindingSource
    ''' <summary>
    ''' If these four sources wrap separate tables, filling one adapter refreshes only the controls
    ''' bound to that source. The other three keep what they last showed until their own tables are
    ''' refilled.
    ''' </summary>
    Friend WithEvents 定型文1BindingSource As BindingSource
    Friend WithEvents 定型文2BindingSource As BindingSource
    Friend WithEvents 定型文3BindingSource As BindingSource
    Friend WithEvents 定型文4BindingSource As BindingSource
    ''' <summary>
    ''' A ComboBox bound to a BindingSource through DataSource shares that source's Position.
    ''' Choosing an item therefore moves Current for every other control bound to the same source,
    ''' so a list meant only for choosing a value should use a source of its own.
    ''' </summary>
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents 発送OptionBindingSource As BindingSource
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents オプションBindingSource As BindingSource
    ''' <summary>
    ''' Value always holds a valid date, so this control alone cannot represent "no date chosen".
    ''' </summary>
    Friend WithEvents DateTimePicker1 As DateTimePicker
    ''' <summary>
    ''' With DropDownStyle set to DropDown, Text can hold a value typed by the user that matches no
    ''' item, and SelectedIndex is then -1. Only DropDownList limits the user to the listed items.
    ''' </summary>
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents 時間指定BindingSource As BindingSource
    Friend WithEvents TimeSpecTableAdapter As ZalvaZo.TimeSpecTableAdapter
    ''' <summary>
    ''' CheckedChanged fires when Checked is set in code as well as on a click. Loading saved
    ''' settings into these boxes therefore runs their handlers, in the order the values are
    ''' assigned.
    ''' </summary>
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Button24 As Button
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Button25 As Button
    Friend WithEvents 評価文BindingSource As BindingSource
    Friend WithEvents RatingTextTableAdapter As ZalvaZo.ReviewTextTableAdapter
    Friend WithEvents ContextMenuStrip4 As ContextMenuStrip
    Friend WithEvents その他設定BindingSource As BindingSource
    Friend WithEvents OtherSettingsTableAdapter As ZalvaZo.OtherSettingsTableAdapter
    Friend WithEvents 印刷リストBindingSource As BindingSource
    Friend WithEvents PrintListTableAdapter As ZalvaZo.GarvetecDatasTableAdapter3
    Friend WithEvents ContextMenuStrip5 As ContextMenuStrip
    ''' <summary>
    ''' Setting Value outside Minimum to Maximum throws ArgumentOutOfRangeException, so clamp any
    ''' computed progress before assigning it.
    ''' </summary>
    Friend WithEvents ProgressBar1 As ProgressBar
    ''' <summary>
    ''' When AllowUserToAddRows is True, Rows.Count includes the empty new row at the bottom. For
    ''' example, three data rows give a count of 4, and that last row's IsNewRow is True with no
    ''' bound item behind it.
    ''' </summary>
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Button59 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Button46 As Button
    ''' <summary>
    ''' RadioButton3 and RadioButton4 exclude each other only if they share a parent container. If
    ''' other RadioButtons sit in the same parent, all of them take part in one group.
    ''' </summary>
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents Button47 As Button
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents Button48 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents Button51 As Button
    ''' <summary>
    ''' A Fill into this source's table replaces its contents when ClearBeforeFill is on. Position
    ''' goes back to the first row, or to -1 if nothing is returned, so any row the user had
    ''' selected is lost.
    ''' </summary>
    Friend WithEvents 出品中BindingSource As BindingSource
    Friend WithEvents ListingTableAdapter As FifthRecord
    Friend WithEvents 発送Option2BindingSource As BindingSource
    Friend WithEvents Shipping2TableAdapter As ZalvaZo.GarvetecDatasTableAdapter12
    ''' <summary>
    ''' Column headers appear only when View is Details. SelectedItems is empty when nothing is
    ''' selected, so reading SelectedItems(0) then throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListView1 As ListView
    ''' <summary>
    ''' A ColumnHeader's position in Columns matches the SubItems index it displays. Column 0 shows
    ''' the item's own Text, and column 1 shows SubItems(1).
    ''' </summary>
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    ''' <summary>
    ''' Images are stored at ImageSize, and larger sources are scaled down to it.
    ''' </summary>
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Button26 As Button
    ''' <summary>
    ''' If an item's handler fires for more than one strip, the strip that opened can be reached
    ''' through the item's Owner, which is a ContextMenuStrip here, and its SourceControl.
    ''' </summary>
    Friend WithEvents ContextMenuStrip6 As ContextMenuStrip
    ''' <summary>
    ''' A ToolStripItem has only one owner. Adding it to a second strip removes it from the first,
    ''' so ContextMenuStrip6 carries its own items with the suffix 1.
    ''' </summary>
    Friend WithEvents 連絡先支払い発送などToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 入金を確認しましたToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 商品を発送しましたToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents その他ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 口座登録BindingSource As BindingSource
    Friend WithEvents BankAccountTableAdapter As ZalvaZo.AccountRegistrationTableAdapter
    ''' <summary>
    ''' This keeps a Position separate from 口座登録BindingSource, so the two can show different rows.
    ''' </summary>
    Friend WithEvents 口座登録BindingSource1 As BindingSource
    ''' <summary>
    ''' Controls bound to this source show whatever row is current at paint time. Code that prints
    ''' from them has to set Position before reading, otherwise the output follows the user's last
    ''' selection.
    ''' </summary>
    Friend WithEvents 印刷ラベルBindingSource As BindingSource
    Friend WithEvents Button27 As Button
    ''' <summary>
    ''' Setting Visible = False on this menu item hides it together with all its DropDownItems.
    ''' Their Click handlers can still be run by calling PerformClick in code.
    ''' </summary>
    Friend WithEvents デバックToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 取引中ナビデーター全消去ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 取引完了ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 取引中リスト全消去ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 取引完了リスト全消去ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' DocumentCompleted can fire more than once per navigation, once for each frame. Code waiting
    ''' for a page should check that the event's Url matches the one requested or that ReadyState is
    ''' Complete. The control runs only on an STA thread such as the UI thread.
    ''' </summary>
    Friend WithEvents WebBrowser3 As WebBrowser
    Friend WithEvents CheckBox8 As CheckBox
    ''' <summary>
    ''' A DataGridViewColumn can belong to only one grid at a time, so the numbered column sets that
    ''' follow cannot be shared between grids.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns("name") on a grid looks a column up by its Name property, not by this field name or
    ''' by HeaderText. The designer usually makes Name equal to the field name, but renaming one
    ''' does not rename the other.
    ''' </summary>
    Friend WithEvents 商品IDDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 商品名DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A grid with Automatic SortMode sorts by the bound values' own type. A numeric column orders
    ''' 900 before 1000, but a text column holding the same digits puts "1000" before "900".
    ''' </summary>
    Friend WithEvents 現在価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 希望価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ウォッチDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 総アクセスDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入札数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 最高入札者DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 残り時間DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 終了日時DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows a URL as plain text. Clicking it opens nothing; only a
    ''' DataGridViewLinkColumn or a CellContentClick handler can act on a click.
    ''' </summary>
    Friend WithEvents URLDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AuURLDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns("…") with this field's name finds the column only if its Name property matches. This
    ''' field's name does not follow the DataGridViewTextBoxColumn pattern, so its Name cannot be
    ''' assumed from its neighbours.
    ''' </summary>
    Friend WithEvents 残時間 As DataGridViewTextBoxColumn
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    ''' <summary>
    ''' DataPropertyName links a column to a field of the bound list. While AutoGenerateColumns is
    ''' True, assigning a DataSource also adds a column for each field that no column names yet.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 日付DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 時間DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewImageColumn shows a default error graphic for a null cell unless its NullValue
    ''' is changed. This applies equally to Column2, 商品画像 and DataGridViewImageColumn1.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents 商品名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 落札者IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' For a null database value, a bound cell's Value is DBNull.Value, not Nothing.
    ''' CStr(DBNull.Value) throws InvalidCastException, so reading a cell needs an IsDBNull check
    ''' first.
    ''' </summary>
    Friend WithEvents 氏名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER7DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER8DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USER9DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 商品IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入札件数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 開始価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 終了価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 商品の状態DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 返品の可否DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents アクセス数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ウォッチ数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 重さDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 辺の合計DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 配送方法DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ふりがなDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A leading zero in a postal code or phone number shows only when the bound column holds text.
    ''' A numeric column turns "0123" into 123.
    ''' </summary>
    Friend WithEvents 郵便番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 住所DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 電話番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 備考DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents メモDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' DefaultCellStyle.Format such as "N0" changes only how the number is shown. The cell's Value
    ''' keeps the raw number, so code that reads Value gets, for example, 12345 even though the cell
    ''' shows "12,345".
    ''' </summary>
    Friend WithEvents 入金金額DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 消費税DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 送料DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 宅配業者DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 荷札番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 日付指定DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 時間指定DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支払方法DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 自社請求DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MyData1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MyData2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MyData3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MyData4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MyData5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MyData6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents はこBOONDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 評価URLDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A Boolean field bound to a text column shows the words True and False rather than a check
    ''' box. Edits typed into it have to parse back to Boolean, or the grid raises DataError.
    ''' </summary>
    Friend WithEvents 評価しないDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 評価済DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 手数料DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WebURLDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TaxChkDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column order in Columns follows the order in which columns were added. When
    ''' AllowUserToOrderColumns is True, a user drag changes DisplayIndex but not Index, so code
    ''' that addresses cells by position has to use Index.
    ''' </summary>
    Friend WithEvents aIDandyID As DataGridViewTextBoxColumn
    Friend WithEvents 入札URL As DataGridViewTextBoxColumn
    Friend WithEvents DateTimeCHK As DataGridViewTextBoxColumn
    Friend WithEvents こわれものDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 着払いDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 代引きDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保冷DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 冷凍DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 指定中DATAナビ初期化するToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox7 As CheckBox
    ''' <summary>
    ''' Child controls on a TabPage that has not yet been shown may not have created their window
    ''' handles. Code that calls Invoke on them, or relies on their measured size, should check
    ''' IsHandleCreated first.
    ''' </summary>
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 日付DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 時間DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewImageColumn
    Friend WithEvents 商品名DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 落札者IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 氏名DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER1DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER2DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER3DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER4DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER5DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER6DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER7DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER8DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents USER9DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 商品IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 入札件数DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 開始価格DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 終了価格DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 商品の状態DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 返品の可否DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents アクセス数DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ウォッチ数DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 重さDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 辺の合計DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 配送方法DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ふりがなDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 郵便番号DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 住所DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 電話番号DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 備考DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents メモDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 入金金額DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 消費税DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 送料DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 宅配業者DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 荷札番号DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 日付指定DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 時間指定DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 支払方法DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 自社請求DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MyData1DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MyData2DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MyData3DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MyData4DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MyData5DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MyData6DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents はこBOONDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 評価URLDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 評価しないDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 評価済DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 手数料DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents WebURLDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TaxChkDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents AIDandyIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入札URLDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents こわれものDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 着払いDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 代引きDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 保冷DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 冷凍DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Switching SelectedTab raises Selecting and then Selected. Setting e.Cancel in Selecting
    ''' keeps the current page, which stops a switch while an edit on this page is still open.
    ''' </summary>
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Button81 As Button
    Friend WithEvents Button79 As Button
    ''' <summary>
    ''' Setting ReadOnly to True still lets the text be selected and copied, unlike Enabled = False.
    ''' A ReadOnly box also gets the control-colored background unless BackColor is set explicitly.
    ''' </summary>
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents Button60 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Button78 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button54 As Button
    ''' <summary>
    ''' When a cell value cannot be formatted for display or parsed back after an edit, the grid
    ''' raises DataError. With no handler attached, it shows a default error dialog on each failure.
    ''' </summary>
    Friend WithEvents DataGridView5 As DataGridView
    ''' <summary>
    ''' CurrentRow is Nothing while the grid has no rows or no current cell. SelectedRows contains
    ''' only fully selected rows, so in cell-select mode it can be empty even when a cell is
    ''' highlighted.
    ''' </summary>
    Friend WithEvents DataGridView6 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 登録番号DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents カテゴリDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ネームDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents タイトルDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 説明１DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 説明２DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 説明３DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A text column shows its value as a string, so a stored file path appears as that text. Only
    ''' a DataGridViewImageColumn draws a picture, and it needs an Image or image bytes rather than
    ''' a path.
    ''' </summary>
    Friend WithEvents 画像１DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 画像２DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 画像３DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 画像４DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 画像５DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 画像６DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' When date and time are kept in separate fields, as the 終了日 and 終了時間 columns suggest, they
    ''' have to be joined before two rows can be compared. Sorting by either field alone orders by
    ''' that part only.
    ''' </summary>
    Friend WithEvents 終了日DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 終了時間DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 日数DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 開始価格DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 即決価格DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 最落価格DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents オークションDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 定額DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 交渉DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 中古DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 新品DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents その他DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents その他他DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 返品不可DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 返品可DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 条件可DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 地域DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 市町村DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents かんたんDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行１DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行２DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行３DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 書留DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 代引DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 総合制限DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 割合制限DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 認証制限DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 延長DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 早期DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 再出品DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 値下DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 値下割合DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents サイズDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 重さDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents はこBOONDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 配送１DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 配送２DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 配送３DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 海外DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 注目DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 太字DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 背景DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 目立DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 贈答DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents エイトDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents エイト率DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 募金無DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 募金１DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 募金全部DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 落札者DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 出品者DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 先払いDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 後払いDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 出品済DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Hiding a column with Visible = False keeps its data in the bound row and keeps it in
    ''' Columns. Code can still read the hidden column's cells, while the user cannot see them.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 登録番号DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents カテゴリDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ネームDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents タイトルDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents 説明１DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 説明２DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 説明３DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 画像１DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 画像２DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 画像３DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 画像４DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 画像５DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 画像６DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 終了日DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 終了時間DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 日数DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 開始価格DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 即決価格DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 最落価格DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents オークションDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 定額DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 交渉DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 中古DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 新品DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents その他DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents その他他DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 返品不可DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 返品可DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 条件可DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 地域DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 市町村DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents かんたんDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行１DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行２DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行３DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 書留DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 代引DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 総合制限DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 割合制限DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 認証制限DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 延長DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 早期DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 再出品DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 値下DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 値下割合DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents サイズDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 重さDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents はこBOONDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 配送１DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 配送２DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 配送３DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 海外DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 注目DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 太字DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 背景DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 目立DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 贈答DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents エイトDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents エイト率DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 募金無DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 募金１DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 募金全部DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 落札者DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 出品者DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 先払いDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 後払いDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 出品済DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each grid applies AutoSizeColumnsMode and each column's FillWeight on its own terms. A width
    ''' set on one column here does not carry over to a column with the same base name in another
    ''' grid.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents 登録番号DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 商品画像 As DataGridViewImageColumn
    Friend WithEvents カテゴリDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ネームDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents タイトルDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents 説明１DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 説明２DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 説明３DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 画像１DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 画像２DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 画像３DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 画像４DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 画像５DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 画像６DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 終了日DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 終了時間DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 日数DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 開始価格DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents 即決価格DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 最落価格DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents オークションDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 定額DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 交渉DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 中古DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 新品DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents その他DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents その他他DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 返品不可DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 返品可DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 条件可DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 地域DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 市町村DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents かんたんDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行１DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行２DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 銀行３DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 書留DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 代引DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 総合制限DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 割合制限DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 認証制限DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 延長DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 早期DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 再出品DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 値下DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 値下割合DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents サイズDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 重さDataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents はこBOONDataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents 配送１DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 配送２DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 配送３DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 海外DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 注目DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 太字DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 背景DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 目立DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 贈答DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents エイトDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents エイト率DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 募金無DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 募金１DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 募金全部DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 落札者DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 出品者DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 先払いDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 後払いDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 出品済DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' MaxInputLength on a text column defaults to 32,767 characters and limits only typing in the
    ''' cell editor. A longer value loaded from the data source is shown and kept in full.
    ''' </summary>
    Friend WithEvents HtmlFileDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Setting a column's ReadOnly to True blocks editing in the grid only. Code can still assign
    ''' the cell's Value or change the bound row directly.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 登録番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents カテゴリDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ネームDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents タイトルDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 個数DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents 説明１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 説明２DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 説明３DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 画像１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 画像２DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 画像３DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 画像４DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 画像５DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 画像６DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 終了日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 終了時間DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 日数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 開始価格DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 即決価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 最落価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents オークションDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 定額DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 交渉DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 中古DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 新品DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents その他DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents その他他DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 返品不可DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 返品可DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 条件可DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 地域DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 市町村DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents かんたんDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行２DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行３DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 書留DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 代引DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 総合制限DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 割合制限DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 認証制限DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 延長DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 早期DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 再出品DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 値下DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 値下割合DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents サイズDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 重さDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents はこBOONDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 配送１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 配送２DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 配送３DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 海外DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 注目DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 太字DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 背景DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 目立DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 贈答DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents エイトDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents エイト率DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 募金無DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 募金１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 募金全部DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 落札者DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 出品者DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 先払いDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Frozen = True on a column also freezes every column to its left in display order. Freezing a
    ''' column in the middle therefore pins the whole block before it.
    ''' </summary>
    Friend WithEvents 後払いDataGridViewTextBoxColumn As DataGridViewTextBoxColumn

    ''' <summary>
    ''' This is Object and starts as Nothing, and a late-bound comparison treats Nothing as 0. An
    ''' index that was never set therefore compares equal to the first row.
    ''' </summary>
    Public Dgv1RowSelecetIndex

    '消費税関連
    Public CountryTAX As Decimal '消費税率元
    ''' <summary>
    ''' Held as text, so parse it to a date before comparing. As strings, a month written as "9"
    ''' sorts after "10".
    ''' </summary>
    Public CountryTAXDate As String '消費税切り替え予約日付
    ''' <summary>
    ''' Decimal fields start at 0D, so this rate reads as zero until code assigns it. Decimal
    ''' arithmetic keeps a product such as 1,235 × 0.08 = 98.80 exact, and CInt rounds half to even,
    ''' so CInt(98.5D) is 98 while CInt(99.5D) is 100.
    ''' </summary>
    Public CountryTAXNew As Decimal '切り替え後率
    ''' <summary>
    ''' This rate has its own reserved date separate from CountryTAX, so the two rates can switch at
    ''' different times.
    ''' </summary>
    Public YahooTAX As Decimal '手数料税率元
    ''' <summary>
    ''' This field is Nothing until assigned, and an empty or unparsable value fails Date.TryParse.
    ''' Comparing it with today's date needs a successful parse first, and Date.Today drops the time
    ''' of day, so a reserved date compares equal all through that day.
    ''' </summary>
    Public YahooTAXDate As String '手数料切り替え予約日付
    ''' <summary>
    ''' Like the other Decimal rates, this starts at 0D. Math.Round without a MidpointRounding
    ''' argument also rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4, unless
    ''' MidpointRounding.AwayFromZero is passed.
    ''' </summary>
    Public YahooTAXNew As Decimal '手数料切り替え後率

    ''' <summary>
    ''' At class level, Dim declares a Private field.
    ''' </summary>
    Dim _editMode As Object

    ''' <summary>
    ''' Integer arithmetic throws OverflowException beyond 2,147,483,647 unless overflow checks are
    ''' turned off for the project. The same holds for the other _…Total fields.
    ''' </summary>
    Private _runningTotal As Integer
    ''' <summary>
    ''' These totals are instance fields starting at 0. A second Form1 instance keeps totals of its
    ''' own, and nothing here resets them between runs of the same instance.
    ''' </summary>
    Private _firstTotal As Integer
    Private _secondTotal As Integer
    Private _thirdTotal As Integer
    Private _fourthTotal As Integer
    Private _fifthTotal As Integer

    ''' <summary>
    ''' This is Nothing until assigned. In VB, `_responseBody = ""` is True for Nothing and Len
    ''' gives 0, but calling .Length on it throws.
    ''' </summary>
    Dim _responseBody As String
End Class
