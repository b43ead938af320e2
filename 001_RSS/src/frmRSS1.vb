<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRSS1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Inside this class the bare name Timer means this field, not the type, so any reference here
    ''' to the Windows Forms timer type must stay fully qualified. Its Tick event runs on the UI
    ''' thread, so a handler may touch controls directly, but a slow handler freezes the window and
    ''' menus while it runs.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Panel1 is declared WithEvents, so Handles clauses can bind to its events such as Paint or
    ''' Resize. A Panel clips its child controls to its client area. Setting its Visible to False
    ''' hides every control in its Controls collection along with it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Label never takes keyboard focus. UseMnemonic defaults to True, so a single ampersand in
    ''' Text is not drawn and underlines the next character instead. Text that must appear exactly
    ''' as given needs each &amp; doubled, or UseMnemonic set to False.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every menu item is declared WithEvents, so Click handlers elsewhere in this partial class
    ''' can bind through Handles clauses. Assigning a new item to one of these fields moves those
    ''' handlers to the new item, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents CMS As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Friend makes each item reachable from any code in the assembly, not only from this form, so
    ''' renaming or removing one can break callers outside this file.
    ''' </summary>
    Friend WithEvents CMS1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripItem has only one owner at a time. Adding it to a second Items or DropDownItems
    ''' collection removes it from the first, so one field cannot show the same item in two menus at
    ''' once.
    ''' </summary>
    Friend WithEvents CMS2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Setting Enabled to False greys the item out and stops its Click event from firing on user
    ''' clicks. Setting Visible to False takes the item out of the menu layout, and the items after
    ''' it close the gap.
    ''' </summary>
    Friend WithEvents CMS3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A NotifyIcon still visible when the process ends stays drawn in the notification area until
    ''' the mouse passes over it, so it should be hidden or disposed before exit.
    ''' </summary>
    Friend WithEvents RSSNotifyIcon As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' Checked only draws a check mark beside the item. CheckOnClick is False by default, so a
    ''' click leaves Checked unchanged unless CheckOnClick is set or a Click handler assigns it.
    ''' </summary>
    Friend WithEvents CMS12 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' An item that holds entries in its DropDownItems opens that submenu on hover or click. Its
    ''' own Click event still fires when the item itself is clicked, so a handler on a parent item
    ''' also runs when the user only meant to open the submenu.
    ''' </summary>
    Friend WithEvents CMS1001 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The ContextMenuStrip raises Opening before it is shown. That event is the place to set
    ''' Checked, Enabled or Visible on these items so they match current state, and setting e.Cancel
    ''' to True there keeps the menu from appearing.
    ''' </summary>
    Friend WithEvents CMS1002 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A single ampersand in an item's Text also marks a mnemonic, so the character after it
    ''' becomes the item's access key while the menu is open. A literal ampersand has to be written
    ''' as &amp;&amp;.
    ''' </summary>
    Friend WithEvents CMS1003 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1004 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1005 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3001 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3002 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3003 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4001 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4002 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4003 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3004 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1007 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3006 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4004 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1015 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3008 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4005 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1016 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8002 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8003 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8005 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8006 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8007 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS8010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3009 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3011 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3012 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3013 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS3015 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS4006 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1017 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1009 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1011 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS1012 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS112 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS113 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS131 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS132 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS133 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS134 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS135 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS136 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS137 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS138 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS50 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separator numbers skip values and are declared out of order. Neither the names nor this
    ''' declaration order decide where a separator appears. Its place comes from the order items are
    ''' added to their owner's Items collection.
    ''' </summary>
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A ToolStripSeparator is skipped by arrow-key navigation and is not highlighted under the
    ''' mouse. It only draws a dividing line between the items on either side of it in its owner's
    ''' collection.
    ''' </summary>
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator49 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator52 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator56 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator57 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator64 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator66 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator67 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator68 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator69 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator70 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator71 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator79 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator81 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator82 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator117 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator118 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator119 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator120 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator121 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator122 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator123 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator124 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator127 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator128 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Hiding the items next to a separator does not hide the separator itself. If a group is
    ''' hidden, its separator must be hidden too, or two dividing lines can end up next to each
    ''' other, or one can sit at the top or bottom edge of the menu.
    ''' </summary>
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Items and separators are interleaved in this part of the declarations. Where each one
    ''' appears on screen still depends only on the order in which it is added to its owner's
    ''' collection.
    ''' </summary>
    Friend WithEvents CMS501 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Handles clauses bind by field name. Renaming one of these fields without updating every
    ''' Handles clause that names it stops that handler from running, and the project will not
    ''' compile until the clause is changed.
    ''' </summary>
    Friend WithEvents CMS4007 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator63 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS4008 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS4009 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator72 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS4010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator73 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS4011 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator74 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' While a handler runs on the UI thread, the menu has already closed. Code there that blocks,
    ''' such as a synchronous network read, freezes the window and the notification-area icon until
    ''' it returns.
    ''' </summary>
    Friend WithEvents CMS8011 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator75 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS502 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator76 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS3016 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator80 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS4012 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator95 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS503 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator129 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS504 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator130 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator131 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator132 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS505 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator133 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS111 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator134 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator92 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Each ToolStripMenuItem field stays Nothing until it is assigned. Code that reads one of
    ''' these fields before the form's initialization has created the item gets a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents CMS1018 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Because separators are ordinary ToolStripItem objects, they count in Items.Count and take an
    ''' index in the collection. Code that reaches items by numeric index has to count the
    ''' separators too, or it will land on the wrong entry.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS1019 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator83 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS1020 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripSeparator84 is the last of these Friend WithEvents control fields. The field
    ''' declared after it is a private Boolean that is not tied to any control.
    ''' </summary>
    Friend WithEvents ToolStripSeparator84 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Dim at class level declares a Private field. A Boolean field starts as False, so any read
    ''' before the first assignment sees False.
    ''' </summary>
    Dim flag As Boolean
End Class
