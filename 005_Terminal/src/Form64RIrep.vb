<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form64RIrep
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing unless something assigns it, so any code that disposes through this container
    ''' must check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each WithEvents field is a property underneath. Assigning a control to it detaches any
    ''' Handles-clause handlers from the previous instance and attaches them to the new one, and
    ''' assigning Nothing detaches them. Until a control is assigned, the field is Nothing, and
    ''' reading Text through it throws NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend makes every control here reachable from any code in the same assembly. Writes from
    ''' other forms or modules must still happen on the UI thread that created the control. Calls
    ''' from a worker thread have to go through Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents Label33m As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these fields has no effect on what is drawn. Position and size come from each
    ''' control's own properties and tab order from TabIndex. Overlapping controls are stacked by
    ''' their z-order in the parent's Controls collection.
    ''' </summary>
    Friend WithEvents Label34m As System.Windows.Forms.Label
    Friend WithEvents Label35m As System.Windows.Forms.Label
    Friend WithEvents Label36m As System.Windows.Forms.Label
    Friend WithEvents Label37m As System.Windows.Forms.Label
    Friend WithEvents Label38m As System.Windows.Forms.Label
    Friend WithEvents Label39m As System.Windows.Forms.Label
    Friend WithEvents Label40m As System.Windows.Forms.Label
    Friend WithEvents Label69m As System.Windows.Forms.Label
    Friend WithEvents Label70m As System.Windows.Forms.Label
    Friend WithEvents Label71m As System.Windows.Forms.Label
    Friend WithEvents Label72m As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String. Storing a value in either Integer array below needs a
    ''' conversion, and a blank or non-numeric entry makes Integer.Parse or CInt throw.
    ''' Integer.TryParse returns False in that case instead.
    ''' </summary>
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextChanged is raised both by typing and by code that assigns Text. A handler that copies
    ''' one TextBox into another can therefore trigger the other box's own TextChanged handler in
    ''' turn.
    ''' </summary>
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label65m As System.Windows.Forms.Label
    Friend WithEvents Label66m As System.Windows.Forms.Label
    Friend WithEvents Label67m As System.Windows.Forms.Label
    Friend WithEvents Label68m As System.Windows.Forms.Label
    Friend WithEvents Label89m As System.Windows.Forms.Label
    Friend WithEvents Label90m As System.Windows.Forms.Label
    Friend WithEvents Label91m As System.Windows.Forms.Label
    Friend WithEvents Label92m As System.Windows.Forms.Label
    Friend WithEvents Label101m As System.Windows.Forms.Label
    Friend WithEvents Label102m As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes. A value assigned to Text from code is
    ''' not truncated to it.
    ''' </summary>
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label103m As System.Windows.Forms.Label
    Friend WithEvents Label104m As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label109m As System.Windows.Forms.Label
    Friend WithEvents Label110m As System.Windows.Forms.Label
    Friend WithEvents Label115m As System.Windows.Forms.Label
    Friend WithEvents Label116m As System.Windows.Forms.Label
    ''' <summary>
    ''' ReadOnly keeps a TextBox selectable and copyable but blocks user edits. Enabled = False also
    ''' grays it out and removes it from tab navigation. Neither setting stops code from writing
    ''' Text.
    ''' </summary>
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A control's Name property is separate from its field name, so renaming one does not change
    ''' the other. Lookups through Controls.Find or Controls(key) match Name, not the field.
    ''' </summary>
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Multiline is False by default, so Enter in these boxes adds no line. When the form has an
    ''' AcceptButton, Enter clicks that button instead.
    ''' </summary>
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label takes no keyboard focus and cannot be edited by the user, so its text changes only
    ''' when code assigns it.
    ''' </summary>
    Friend WithEvents LabRepechage As System.Windows.Forms.Label
    ''' <summary>
    ''' Click is raised by a mouse click, by Space or Enter while the button has focus, and by
    ''' PerformClick. A handler for it therefore has to tolerate repeated activation from the
    ''' keyboard.
    ''' </summary>
    Friend WithEvents ButtonTableau As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label's Text shows the character after an ampersand as an underlined mnemonic unless
    ''' UseMnemonic is False. A literal ampersand therefore has to be written as two.
    ''' </summary>
    Friend WithEvents Lab3eD As System.Windows.Forms.Label
    Friend WithEvents Lab3eG As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label with AutoSize True resizes itself to its text. A longer value assigned at run time
    ''' can grow over neighbouring controls instead of wrapping.
    ''' </summary>
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LinkLabel raises LinkClicked with LinkLabelLinkClickedEventArgs when its link area is
    ''' clicked. LinkVisited stays False until code sets it, so the visited colour appears only
    ''' after a handler marks the link.
    ''' </summary>
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Text on a TextBox never reads back as Nothing. After Clear() or assigning an empty value, it
    ''' is a string of length zero, so emptiness checks belong on its length.
    ''' </summary>
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A handler binds to one of these controls through a Handles clause that names the field.
    ''' Renaming a field means updating every Handles clause that mentions it, or those clauses fail
    ''' to compile.
    ''' </summary>
    Friend WithEvents Label119m As System.Windows.Forms.Label
    Friend WithEvents Label121m As System.Windows.Forms.Label
    Friend WithEvents Label122m As System.Windows.Forms.Label
    Friend WithEvents Label120m As System.Windows.Forms.Label
    ''' <summary>
    ''' Disposing the form disposes each control in its Controls tree. After a form shown with Show
    ''' closes, these boxes must not be read. ShowDialog leaves the form undisposed after closing,
    ''' so its values stay readable until Dispose is called.
    ''' </summary>
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Focus() on a TextBox moves focus only when the control can take it, which requires it to be
    ''' visible and enabled on a shown form; otherwise it returns False. Select() instead records
    ''' the control as the active one for when the form appears.
    ''' </summary>
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
End Class
