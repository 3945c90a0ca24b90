Imports System.IO



Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This part of the Tolmatch form holds only the control fields and the private state. Friend
    ''' lets any code in the same assembly reach each control. WithEvents lets a method in any part
    ''' of the class bind to a control's events with a Handles clause.
    ''' </summary>
    Friend WithEvents Button26 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each Button field here is WithEvents, so assigning it works like setting a property.
    ''' Handles-bound handlers are detached from the old Button and attached to the new one, and
    ''' assigning Nothing detaches them. The assignment does not touch the form's Controls
    ''' collection, so a replaced button stays on screen but no longer runs those handlers.
    ''' </summary>
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Button raises Click for a mouse click, for Space or Enter while it has focus, and for
    ''' PerformClick. It raises none of these while Enabled is False. Disabling a button therefore
    ''' stops its Click handlers from running through the UI, but code that calls such a handler
    ''' directly as a method still runs it.
    ''' </summary>
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TextBox's Text property returns an empty string, not Nothing, when the box is empty, so
    ''' Trim or Length on it does not throw. TextChanged is raised whenever Text changes, whether
    ''' the user typed it or code assigned it. A handler that writes a different value back into the
    ''' same box is therefore raised again by its own write.
    ''' </summary>
    Friend WithEvents Text20 As System.Windows.Forms.TextBox
    Friend WithEvents Text19 As System.Windows.Forms.TextBox
    Friend WithEvents Text18 As System.Windows.Forms.TextBox
    Friend WithEvents Text17 As System.Windows.Forms.TextBox
    Friend WithEvents Text16 As System.Windows.Forms.TextBox
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Friend WithEvents Text14 As System.Windows.Forms.TextBox
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Text12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Converting box text to a number differs by function. Val("12abc") gives 12, Val("") gives 0,
    ''' and Val always reads a period as the decimal point, so Val("3,5") gives 3. CDec and CInt
    ''' follow the current culture and throw InvalidCastException on "" or "abc". Decimal.TryParse
    ''' returns False instead of throwing.
    ''' </summary>
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numbers in the MenuItem names skip values and follow no fixed order, as the order here
    ''' shows. A name gives no position in the menu, and counting the declared items does not give
    ''' the next free number.
    ''' </summary>
    Friend WithEvents MenuItem85 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MenuItem's Index property gives its position among its siblings, and its Parent property
    ''' gives the menu that holds it. Use these, not the number in the field name, to find where an
    ''' item sits or to insert a new item next to it.
    ''' </summary>
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem78 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' By default a Label's UseMnemonic is True, so an ampersand in its Text marks the next
    ''' character as an access key and is not drawn. For example "A&amp;B" shows as "AB" with B
    ''' underlined, and "&amp;&amp;" is needed to show one literal ampersand.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' AxTextToSpeech1 is an AxHost wrapper around an ActiveX control. The underlying COM control
    ''' must be registered on the machine before the wrapper can create it.
    ''' </summary>
    Friend WithEvents AxTextToSpeech1 As AxHTTSLib.AxTextToSpeech
    ''' <summary>
    ''' While a MenuItem's Enabled is False, neither clicking it nor pressing its Shortcut key
    ''' raises Click. Setting Enabled is therefore the usual way to block a menu command without
    ''' removing the item or unhooking its handler.
    ''' </summary>
    Friend WithEvents MenuItem614 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem613 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem612 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' For a MenuItem, Checked only draws or clears a mark. Setting Checked to True on a top-level
    ''' item of a MainMenu, or on an item that has its own submenu items, throws ArgumentException.
    ''' </summary>
    Friend WithEvents MenuItem611 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem610 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem609 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' RadioCheck only changes the check mark to a dot. It does not clear the Checked state of
    ''' sibling items, so any code that wants one-of-many behaviour must uncheck the other items
    ''' itself.
    ''' </summary>
    Friend WithEvents MenuItem171 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem608 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem604 As System.Windows.Forms.MenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' With nothing chosen, a ComboBox has SelectedIndex -1 and SelectedItem Nothing. In the
    ''' default DropDown style the user can also type free text, so Text may hold a value that is in
    ''' no item. SelectedIndexChanged is raised for selections made from code as well as by the
    ''' user.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength, which defaults to 32767 characters, limits only what the user types or pastes. A
    ''' value assigned to Text from code may be longer and is not cut.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' When ReadOnly is True the user cannot edit the box, but code can still assign Text, and that
    ''' assignment still raises TextChanged. ReadOnly blocks user input only, not programmatic
    ''' writes.
    ''' </summary>
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' For MonthCalendar1, SelectionStart and SelectionEnd are dates with the time at midnight, and
    ''' both ends are included. Selecting the 1st to the 3rd gives SelectionEnd minus SelectionStart
    ''' equal to 2 days, which covers 3 days. MaxSelectionCount, 7 by default, caps the range.
    ''' DateChanged is also raised when keyboard or scroll moves change the selection, not only on a
    ''' mouse pick.
    ''' </summary>
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MenuItem607 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem606 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem605 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MenuItem that has submenu items raises Popup just before its submenu is shown. A handler
    ''' there can set Enabled or Checked on the child items so that they reflect the current state
    ''' each time the menu opens.
    ''' </summary>
    Friend WithEvents MenuItem603 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem602 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem601 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem600 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem599 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem598 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem597 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem596 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem595 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem594 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem593 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem592 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem591 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem590 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem589 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem588 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem587 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem586 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem585 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem584 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem583 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem582 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem581 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem580 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem579 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem578 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem577 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem576 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem575 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem574 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem573 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem572 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem571 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem570 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem569 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem568 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem567 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem566 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem565 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem564 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem563 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem562 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem561 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem560 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem559 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem558 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem557 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem556 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem555 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem554 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem553 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem552 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The order in which controls are declared here does not set the focus order. Tab moves
    ''' through controls by their TabIndex values within each container, so a Button declared among
    ''' menu items may still sit anywhere in the tab sequence.
    ''' </summary>
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents MenuItem551 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem550 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem549 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem548 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem547 As System.Windows.Forms.MenuItem
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents MenuItem546 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem545 As System.Windows.Forms.MenuItem
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents MenuItem544 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem543 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem542 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem541 As System.Windows.Forms.MenuItem
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents MenuItem540 As System.Windows.Forms.MenuItem
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    ''' <summary>
    ''' One method can handle several buttons by listing them, for example Handles btn80.Click,
    ''' btn100.Click. The sender argument then tells which button was pressed, and
    ''' DirectCast(sender, Button) gives its Text or Name. This avoids relying on the order in which
    ''' the handlers were attached.
    ''' </summary>
    Friend WithEvents btn180 As System.Windows.Forms.Button
    Friend WithEvents btn160 As System.Windows.Forms.Button
    Friend WithEvents btn140 As System.Windows.Forms.Button
    Friend WithEvents btn120 As System.Windows.Forms.Button
    Friend WithEvents btn100 As System.Windows.Forms.Button
    Friend WithEvents MenuItem539 As System.Windows.Forms.MenuItem
    Friend WithEvents btn80 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' An ampersand in a Button's Text makes the next letter an Alt access key. Pressing Alt with
    ''' that letter raises Click just as a mouse click does, so the action behind the button can
    ''' start without the mouse.
    ''' </summary>
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnSpace As System.Windows.Forms.Button
    ''' <summary>
    ''' A standard Button takes focus when clicked, so ActiveControl becomes the button and the text
    ''' box being edited loses focus. A handler that inserts characters must therefore name the
    ''' target TextBox directly rather than use whichever control was last active.
    ''' </summary>
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents MenuItem538 As System.Windows.Forms.MenuItem
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning SelectedText replaces the current selection of the box, or inserts text at the
    ''' caret when nothing is selected. Appending with Text &amp;= instead rebuilds the whole string
    ''' and moves the caret to the start. AppendText adds to the end and scrolls to it.
    ''' </summary>
    Friend WithEvents boxEngTrans As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Button's DialogResult is None by default, so clicking it does not close the form or end a
    ''' ShowDialog call. The form closes on a click only if DialogResult is set to another value.
    ''' </summary>
    Friend WithEvents BtnAddTrans As System.Windows.Forms.Button
    ''' <summary>
    ''' Text21 through Text27 behave like the other TextBox fields. Text is "" when empty and never
    ''' Nothing, and TextChanged is raised for writes from code as well as from the user.
    ''' </summary>
    Friend WithEvents Text21 As System.Windows.Forms.TextBox
    Friend WithEvents Text22 As System.Windows.Forms.TextBox
    Friend WithEvents Text23 As System.Windows.Forms.TextBox
    Friend WithEvents Text24 As System.Windows.Forms.TextBox
    Friend WithEvents Text25 As System.Windows.Forms.TextBox
    Friend WithEvents Text26 As System.Windows.Forms.TextBox
    Friend WithEvents Text27 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem537 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Color is a structure, so assigning a color to a control's BackColor or ForeColor copies the
    ''' value. Changing the color of one control later does not change another control that was
    ''' given the same color earlier.
    ''' </summary>
    Friend WithEvents btnBlue As System.Windows.Forms.Button
    Friend WithEvents MenuItem536 As System.Windows.Forms.MenuItem
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' With FlatStyle set to System, a Button is drawn by the operating system and its BackColor
    ''' setting is not shown. Color changes on such a button take effect only with another
    ''' FlatStyle.
    ''' </summary>
    Friend WithEvents btnW As System.Windows.Forms.Button
    Friend WithEvents btnGreen As System.Windows.Forms.Button
    Friend WithEvents btnRed As System.Windows.Forms.Button
    Friend WithEvents MenuItem535 As System.Windows.Forms.MenuItem
    Friend WithEvents btnYellow As System.Windows.Forms.Button
    Friend WithEvents btnBlack As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' ForeColor and BackColor are ambient. A child control that has not set its own value shows
    ''' its parent's value and follows later changes to the parent. Once a control's own color is
    ''' assigned, it no longer follows the parent.
    ''' </summary>
    Friend WithEvents btnFblack As System.Windows.Forms.Button
    Friend WithEvents btnFyellow As System.Windows.Forms.Button
    Friend WithEvents btnFred As System.Windows.Forms.Button
    Friend WithEvents btnFgreen As System.Windows.Forms.Button
    Friend WithEvents btnFw As System.Windows.Forms.Button
    Friend WithEvents MenuItem534 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem533 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem532 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem531 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem530 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem529 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem528 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem527 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem526 As System.Windows.Forms.MenuItem
    Friend WithEvents btnFblue As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex accepts only -1 or a value from 0 to Items.Count - 1, and any other value
    ''' throws ArgumentOutOfRangeException. In DropDownList style the Text can only be the text of
    ''' an item, so assigning a value that matches no item does not select anything.
    ''' </summary>
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click once per press, when the mouse button is released over it. If the
    ''' pointer leaves the button before release, no Click is raised. Holding the button down does
    ''' not repeat the event.
    ''' </summary>
    Friend WithEvents ButtonPovtor As System.Windows.Forms.Button
    ''' <summary>
    ''' MainMenu1 is the classic Windows Forms MainMenu, so every item under it is a MenuItem, not a
    ''' ToolStripMenuItem. Their Click events are raised on the UI thread.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' A MenuItem whose Text is a single hyphen is drawn as a separator line. It can still raise
    ''' events, but it cannot be chosen by the user, so a Click handler on it never runs from the
    ''' menu.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem525 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem524 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem523 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem522 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem521 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem520 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem519 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem518 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem517 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem516 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem515 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem514 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem513 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem512 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MenuItem's Shortcut key raises Click even when its menu is closed, as long as the form has
    ''' focus and the item is enabled. ShowShortcut only controls whether the key name is printed
    ''' beside the item.
    ''' </summary>
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem511 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem510 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem509 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem508 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem507 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem506 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem505 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem504 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem503 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem502 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem501 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem500 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem499 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem498 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem497 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem496 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem495 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem494 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem493 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem492 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem491 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem490 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem489 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem488 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem487 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem486 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem485 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem484 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem483 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem482 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' While a Button's Visible is False it cannot be clicked or focused, and PerformClick on it
    ''' does nothing. Its WithEvents handlers stay attached and run again once it is visible and
    ''' enabled.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents MenuItem481 As System.Windows.Forms.MenuItem
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents MenuItem480 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem479 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem478 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem477 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem476 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem475 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem474 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem473 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem472 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem471 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem470 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem469 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem468 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem467 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem466 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem465 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem464 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem463 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem462 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem461 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem460 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem459 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem458 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem457 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem456 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem455 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem454 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem453 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem452 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem451 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem450 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem449 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem448 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem447 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem446 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem445 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem444 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem443 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem442 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' In a single-line TextBox, pressing Enter does not add a line break. If the form has an
    ''' AcceptButton, Enter raises that button's Click instead. A multiline box with AcceptsReturn
    ''' set keeps the Enter key for itself.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem441 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem440 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem439 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem438 As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem437 As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem436 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem435 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem434 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem433 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem432 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem431 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem430 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem429 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem428 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem427 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem426 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem425 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem424 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem423 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem422 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem421 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem420 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem419 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem418 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem417 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem416 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem415 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem414 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem413 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem412 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem411 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' An Image created with Image.FromFile keeps its file locked until the Image is disposed.
    ''' Assigning a new Image to a PictureBox does not dispose the previous one, so old images and
    ''' their file locks can stay alive until they are released.
    ''' </summary>
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem407 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem406 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' SizeMode decides how a PictureBox shows an image larger or smaller than the box. Normal
    ''' draws from the top-left corner and clips the rest, StretchImage distorts the image to fill
    ''' the box, and Zoom scales the image while keeping its aspect ratio.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem405 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem404 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem403 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem402 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Items.Add accepts duplicates, so the same text can appear twice in a ComboBox.
    ''' FindStringExact returns the index of the first item whose text matches, ignoring case, or -1
    ''' when there is no match.
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem401 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuItem400 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem399 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Timer1 is the Windows Forms timer, so its Tick runs on the UI thread through the message
    ''' loop. Tick handlers may touch the controls directly. A slow handler blocks input and delays
    ''' later ticks rather than overlapping them.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem398 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Setting a Label's Text from code redraws the label. Inside a long-running method on the UI
    ''' thread, however, the new text may not appear until the method returns and the message loop
    ''' paints again.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' When a PictureBox's Image is Nothing, the box shows only its BackColor and any
    ''' BackgroundImage. Setting Image to Nothing clears the picture but does not dispose the
    ''' previous Image.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem397 As System.Windows.Forms.MenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents MenuItem396 As System.Windows.Forms.MenuItem
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MenuItem395 As System.Windows.Forms.MenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MenuItem394 As System.Windows.Forms.MenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MenuItem393 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem392 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Clicking a Button shifts focus to it, which raises Leave and Validating on the control that
    ''' had focus before Click is raised. If CausesValidation is True and a Validating handler sets
    ''' e.Cancel, focus stays on that control.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuItem391 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem390 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem389 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem388 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem387 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem386 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem54 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem55 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem56 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem385 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem57 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem58 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem59 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem60 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem61 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem62 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem63 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem64 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem384 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem65 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem66 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem67 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem68 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem69 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem70 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem71 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem72 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem73 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem74 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem75 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem76 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem383 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem77 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem80 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem82 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem83 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem84 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem91 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem92 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem93 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem94 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem103 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem104 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem382 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem105 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem106 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem107 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem108 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem112 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem113 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem114 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem115 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem116 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem117 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem118 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem119 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem381 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem121 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem122 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem123 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem124 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem125 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem126 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem127 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem128 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem129 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem130 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem131 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem132 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem380 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem133 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem134 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem135 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem136 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem137 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem138 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem139 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem140 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem141 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem142 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem143 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem144 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem379 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem145 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem146 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem147 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem148 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem149 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem150 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem151 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem152 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem153 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem154 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem155 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem156 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem378 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem157 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem158 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem166 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem167 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem168 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem169 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem170 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem172 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem173 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem174 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem175 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem176 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem377 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem177 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem178 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem179 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem180 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem181 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem182 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem183 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem184 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem185 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem186 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem187 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem188 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem376 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem189 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem190 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem191 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem192 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem193 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem194 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem195 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem160 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem161 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem162 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem163 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem164 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem375 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem165 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem197 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem198 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem199 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem200 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem201 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem202 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem203 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem204 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem205 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem206 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem207 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem374 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem208 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem209 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem210 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem211 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem212 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem213 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem214 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem215 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem216 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem217 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem218 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem219 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem373 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem220 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem221 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem222 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem223 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem224 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem225 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem226 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem227 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem228 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem229 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem230 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem231 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem372 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem232 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem233 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem234 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem235 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem236 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem237 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem238 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem239 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem240 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem241 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem242 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem243 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem371 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem244 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem245 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem246 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem247 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem248 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem249 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem250 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem251 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem252 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem253 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem254 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Clicking a MenuItem does not take focus from the form's active control. A menu command
    ''' therefore finds the same ActiveControl, text selection and caret that the user left, unlike
    ''' a Button click.
    ''' </summary>
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem370 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem263 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem264 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem261 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem262 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem269 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem270 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem271 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem272 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem273 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem274 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem275 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem276 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem369 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem196 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Button27 is declared among menu items, but that position says nothing about where it sits.
    ''' Its parent container and its Location decide where the button is shown, and a Button on a
    ''' hidden container is hidden as well.
    ''' </summary>
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem368 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem255 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem256 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem257 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem258 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem259 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem260 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem280 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem281 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem282 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem283 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem367 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem284 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem285 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem286 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem287 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem288 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem289 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem290 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem291 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem292 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem293 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem294 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem295 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem366 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem296 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem297 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem265 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem266 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem267 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem268 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem298 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem299 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem300 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem301 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem302 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem303 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem365 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem304 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem305 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem306 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem307 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem308 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem309 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem310 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem311 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem312 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem313 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem314 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem315 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem364 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem159 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem277 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' When Sorted is True, adding items reorders the list, so an index noted before an Add may
    ''' point to a different item afterwards. Setting Sorted to True also sorts items already in the
    ''' list.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem278 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem279 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem316 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem317 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem318 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem319 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem320 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem363 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem321 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem322 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem323 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem324 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem325 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem326 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem327 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem328 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem329 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem330 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem331 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem332 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem362 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem333 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem334 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem335 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem336 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem337 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem338 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem339 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem340 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem341 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem342 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem343 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem344 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem361 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem345 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem346 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem347 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem348 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem349 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem350 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem351 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem352 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem353 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem354 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem355 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem356 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem360 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem357 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem358 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Removing a MenuItem from its parent's MenuItems collection does not dispose it. The
    ''' WithEvents field still references the item and keeps its handlers bound, so adding it back
    ''' restores the item with the same behaviour.
    ''' </summary>
    Friend WithEvents MenuItem359 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A StreamReader or StreamWriter keeps its file handle open until Close or Dispose is called.
    ''' Both fields are Nothing until a stream is assigned.
    ''' </summary>
    Private secondTimeReader As System.IO.StreamReader
    ''' <summary>
    ''' A StreamWriter holds written text in a buffer until Flush, Close or Dispose. If the writer
    ''' is dropped without one of these calls, text written since the last flush never reaches the
    ''' file.
    ''' </summary>
    Private secondTimeWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Mozno is the only Double among the numeric fields, so it holds base-2 fractions. For
    ''' example, 0.1 is stored only approximately, and 0.1 + 0.2 = 0.3 tests False for Doubles.
    ''' </summary>
    Private Mozno As Double
    ''' <summary>
    ''' All fields below are instance fields, not Shared, so every new Tolmatch starts from the
    ''' default values. regDate is Nothing until assigned. In Visual Basic, regDate = "" is True
    ''' while it is Nothing, but calling a String method on it throws NullReferenceException.
    ''' </summary>
    Private regDate As String
    ''' <summary>
    ''' Decimal fields start at 0 and keep base-10 fractions exact, so 0.1D + 0.2D = 0.3D is True.
    ''' Mixing them with a Double such as Mozno, or converting them with CDbl, brings back binary
    ''' rounding.
    ''' </summary>
    Private decVes As Decimal
    ''' <summary>
    ''' Decimal equality ignores trailing zeros, so 1.0D = 1D is True. The scale is kept in
    ''' arithmetic and in ToString, for example 1.50D + 1D gives 2.50, which prints as "2.50".
    ''' </summary>
    Private decVesD As Decimal
    ''' <summary>
    ''' Converting a Decimal to Integer with CInt rounds half to even, so CInt(2.5D) is 2 and
    ''' CInt(3.5D) is 4. Fix and Int drop the fraction instead: Fix(-2.7D) is -2 and Int(-2.7D) is
    ''' -3.
    ''' </summary>
    Private decPoct As Decimal
    ''' <summary>
    ''' intPoct, intHour and intMinute start at 0. Integer arithmetic in Visual Basic is checked by
    ''' default, so going past 2,147,483,647 throws OverflowException.
    ''' </summary>
    Private intPoct As Integer
    ''' <summary>
    ''' Splitting a count of minutes into hours and minutes uses integer division and Mod. For 135
    ''' minutes, 135 \ 60 = 2 and 135 Mod 60 = 15. With the / operator, 135 / 60 gives the Double
    ''' 2.25 instead.
    ''' </summary>
    Private intHour As Integer
    ''' <summary>
    ''' In Visual Basic, Mod keeps the sign of the left operand, so -7 Mod 60 is -7, not 53.
    ''' Stepping a minute value back past zero needs ((m Mod 60) + 60) Mod 60 to stay within 0 to
    ''' 59.
    ''' </summary>
    Private intMinute As Integer
    ''' <summary>
    ''' decTempF, decTempC and decTempCD start at 0 like the other Decimal fields. The Decimal rules
    ''' noted above, on exact base-10 fractions and on overflow, apply to them as well.
    ''' </summary>
    Private decTempF As Decimal
    ''' <summary>
    ''' Decimal division keeps up to 28 or 29 significant digits, so 10D / 3D gives
    ''' 3.3333333333333333333333333333, which displays long unless rounded. Math.Round on a Decimal
    ''' rounds half to even by default, so Math.Round(2.5D) is 2 and Math.Round(3.5D) is 4.
    ''' </summary>
    Private decTempC As Decimal
    ''' <summary>
    ''' CDec applied to a Double keeps at most 15 significant digits, so binary noise such as
    ''' 0.30000000000000004 becomes 0.3. Going the other way, CDbl of a Decimal can bring that noise
    ''' back into later comparisons.
    ''' </summary>
    Private decTempCD As Decimal
    ''' <summary>
    ''' pickTime starts False, as do UcanSpeak and engtransDONE, for each new form instance.
    ''' </summary>
    Private pickTime As Boolean
    ''' <summary>
    ''' SLOVO and BUKVA are Nothing until assigned. Len(SLOVO) returns 0 and SLOVO = "" is True
    ''' while it is Nothing. SLOVO.Length or any other instance member throws
    ''' NullReferenceException.
    ''' </summary>
    Private SLOVO As String
    ''' <summary>
    ''' Under Option Compare Binary, the default, String comparison with = is case-sensitive, so "a"
    ''' = "A" is False. Option Compare Text in the file or the project makes it case-insensitive.
    ''' StrComp with CompareMethod.Text compares without case in either mode.
    ''' </summary>
    Private BUKVA As String
    ''' <summary>
    ''' UserWordTemp is Nothing until assigned, with the same Nothing-versus-"" behaviour as SLOVO.
    ''' </summary>
    Private UserWordTemp As String
    ''' <summary>
    ''' components is Nothing until a container is assigned. Disposing the container disposes every
    ''' component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
