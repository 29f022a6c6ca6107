' Declares the controls of a Windows Forms window as Friend WithEvents fields, so that methods
' declared with Handles clauses can bind to their events and other code in the same assembly can
' read or set them. The controls form families named by a prefix (lblKyureki, lblKyusei, lblRokki,
' lblGyoji, lblSeireki, Day) plus a two-digit index that goes up to 42. Alongside them are two
' combo boxes named for year and month, three buttons, a link label and two plainly numbered
' labels. No control is created, positioned or wired by these declarations, so each field stays
' Nothing until a control instance is constructed and assigned to it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The fields are not declared in numeric order. Field order has no effect on where a control
    ''' appears or on its tab order, which come from its Location and TabIndex properties. A control
    ''' should therefore be found by its name and suffix, not by its place in this list.
    ''' </summary>
    Friend WithEvents lblKyureki27 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei27 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei26 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei25 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei24 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei23 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei22 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei21 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei20 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei19 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei18 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei17 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei16 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei15 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei42 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei41 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei40 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei39 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei38 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei37 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei36 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei35 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei34 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei33 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei32 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei31 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei30 As System.Windows.Forms.Label
    Friend WithEvents lblKyusei29 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki04 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki03 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki07 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki06 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki05 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki14 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki13 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki12 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki11 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki26 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki25 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki24 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki23 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki22 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki21 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki20 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki19 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki18 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki17 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki10 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki16 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki15 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki42 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki41 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki40 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki39 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki38 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki37 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki36 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki35 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki34 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki33 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki09 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki32 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki31 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki30 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Index suffixes are zero-padded to two digits, so names such as lblRokki01 and lblRokki10
    ''' sort as text in the same order as their numbers. A new member of any family should keep that
    ''' two-digit width to preserve this.
    ''' </summary>
    Friend WithEvents lblRokki01 As System.Windows.Forms.Label
    Friend WithEvents lblRokki17 As System.Windows.Forms.Label
    Friend WithEvents lblRokki16 As System.Windows.Forms.Label
    Friend WithEvents lblRokki15 As System.Windows.Forms.Label
    Friend WithEvents lblRokki42 As System.Windows.Forms.Label
    Friend WithEvents lblRokki41 As System.Windows.Forms.Label
    Friend WithEvents lblRokki40 As System.Windows.Forms.Label
    Friend WithEvents lblRokki39 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki08 As System.Windows.Forms.Label
    Friend WithEvents lblRokki02 As System.Windows.Forms.Label
    Friend WithEvents lblRokki38 As System.Windows.Forms.Label
    Friend WithEvents lblRokki04 As System.Windows.Forms.Label
    Friend WithEvents lblRokki03 As System.Windows.Forms.Label
    Friend WithEvents lblRokki07 As System.Windows.Forms.Label
    Friend WithEvents lblRokki06 As System.Windows.Forms.Label
    Friend WithEvents lblRokki05 As System.Windows.Forms.Label
    Friend WithEvents lblRokki14 As System.Windows.Forms.Label
    Friend WithEvents lblRokki13 As System.Windows.Forms.Label
    Friend WithEvents lblRokki12 As System.Windows.Forms.Label
    Friend WithEvents lblRokki11 As System.Windows.Forms.Label
    Friend WithEvents lblRokki10 As System.Windows.Forms.Label
    Friend WithEvents lblKyureki28 As System.Windows.Forms.Label
    Friend WithEvents lblRokki09 As System.Windows.Forms.Label
    Friend WithEvents lblRokki08 As System.Windows.Forms.Label
    Friend WithEvents lblRokki28 As System.Windows.Forms.Label
    Friend WithEvents lblRokki37 As System.Windows.Forms.Label
    Friend WithEvents lblRokki36 As System.Windows.Forms.Label
    Friend WithEvents lblRokki35 As System.Windows.Forms.Label
    Friend WithEvents lblRokki34 As System.Windows.Forms.Label
    Friend WithEvents lblRokki33 As System.Windows.Forms.Label
    Friend WithEvents lblRokki32 As System.Windows.Forms.Label
    Friend WithEvents lblRokki31 As System.Windows.Forms.Label
    Friend WithEvents lblRokki30 As System.Windows.Forms.Label
    Friend WithEvents lblRokki29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a different Label instance to one of these WithEvents fields detaches
    ''' Handles-clause handlers from the old instance and attaches them to the new one. A control
    ''' swapped at run time therefore keeps the same handlers, but the old control remains in its
    ''' parent's Controls collection until it is removed there.
    ''' </summary>
    Friend WithEvents lblGyoji01 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji02 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji04 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji03 As System.Windows.Forms.Label
    Friend WithEvents lblRokki27 As System.Windows.Forms.Label
    Friend WithEvents lblRokki26 As System.Windows.Forms.Label
    Friend WithEvents lblRokki25 As System.Windows.Forms.Label
    Friend WithEvents lblRokki24 As System.Windows.Forms.Label
    Friend WithEvents lblRokki23 As System.Windows.Forms.Label
    Friend WithEvents lblRokki22 As System.Windows.Forms.Label
    Friend WithEvents lblRokki21 As System.Windows.Forms.Label
    Friend WithEvents lblRokki20 As System.Windows.Forms.Label
    Friend WithEvents lblRokki19 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Day fields are Panel controls rather than labels, so each one can act as a container
    ''' that other controls are placed into. A Day panel and a label with the same suffix only share
    ''' that number; nothing in these declarations ties them together.
    ''' </summary>
    Friend WithEvents Day42 As System.Windows.Forms.Panel
    Friend WithEvents Day15 As System.Windows.Forms.Panel
    Friend WithEvents Day16 As System.Windows.Forms.Panel
    Friend WithEvents Day17 As System.Windows.Forms.Panel
    Friend WithEvents Day18 As System.Windows.Forms.Panel
    Friend WithEvents Day19 As System.Windows.Forms.Panel
    Friend WithEvents Day20 As System.Windows.Forms.Panel
    Friend WithEvents Day21 As System.Windows.Forms.Panel
    Friend WithEvents Day22 As System.Windows.Forms.Panel
    Friend WithEvents Day23 As System.Windows.Forms.Panel
    Friend WithEvents Day24 As System.Windows.Forms.Panel
    Friend WithEvents Day25 As System.Windows.Forms.Panel
    Friend WithEvents Day26 As System.Windows.Forms.Panel
    Friend WithEvents Day27 As System.Windows.Forms.Panel
    Friend WithEvents Day28 As System.Windows.Forms.Panel
    Friend WithEvents Day08 As System.Windows.Forms.Panel
    Friend WithEvents Day09 As System.Windows.Forms.Panel
    Friend WithEvents Day10 As System.Windows.Forms.Panel
    Friend WithEvents Day11 As System.Windows.Forms.Panel
    Friend WithEvents Day12 As System.Windows.Forms.Panel
    Friend WithEvents Day13 As System.Windows.Forms.Panel
    Friend WithEvents Day14 As System.Windows.Forms.Panel
    Friend WithEvents Day05 As System.Windows.Forms.Panel
    Friend WithEvents Day06 As System.Windows.Forms.Panel
    Friend WithEvents Day07 As System.Windows.Forms.Panel
    Friend WithEvents Day03 As System.Windows.Forms.Panel
    Friend WithEvents Day04 As System.Windows.Forms.Panel
    Friend WithEvents Day02 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Panel clips its child controls to its own bounds, so anything placed inside a Day panel
    ''' that exceeds the panel's size is cut off unless AutoScroll is turned on.
    ''' </summary>
    Friend WithEvents Day01 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Label text is a plain string with no formatting of its own, so a number or date shown here
    ''' appears exactly as the assigning code formatted it. When AutoSize is on, the label grows to
    ''' fit its text and can extend past the edge of a fixed-size parent.
    ''' </summary>
    Friend WithEvents lblSeireki29 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki30 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki31 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki32 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki33 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki34 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki35 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki36 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki37 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki38 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki39 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki40 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki41 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki42 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki15 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki16 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki17 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki18 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki19 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki20 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki21 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki22 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki23 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki24 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki25 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki26 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki27 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki28 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki08 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki09 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki10 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki11 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki12 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki13 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki14 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki05 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki06 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki07 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki03 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki04 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki02 As System.Windows.Forms.Label
    Friend WithEvents lblSeireki01 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link text is clicked. Opening anything in response
    ''' is up to whichever handler is bound to that event, since clicking does nothing by itself.
    ''' </summary>
    Friend WithEvents lnkUrl As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A Button raises Click both when the user presses it and when PerformClick is called on it.
    ''' Because this field is WithEvents, a method marked Handles btnCalc.Click runs in either case.
    ''' </summary>
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    ''' <summary>
    ''' While no entry is chosen, SelectedIndex is -1 and SelectedItem is Nothing. With the default
    ''' DropDown style the user can also type free text that matches no item, so code reading the
    ''' month from this box must handle both the empty and the unmatched case.
    ''' </summary>
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents lblGyoji07 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting SelectedIndex or SelectedItem from code raises SelectedIndexChanged just as a user's
    ''' choice does. A handler bound to this box can therefore run while the form is still filling
    ''' or initialising its controls, before the other controls hold usable values.
    ''' </summary>
    Friend WithEvents cmbYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach this button, for example another form
    ''' enabling or disabling it, while code in other assemblies cannot reach it.
    ''' </summary>
    Friend WithEvents btnSyukuJitsu As System.Windows.Forms.Button
    Friend WithEvents lblGyoji29 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji30 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji31 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji32 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji33 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji34 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji06 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji35 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji36 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji37 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji38 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji39 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji40 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji41 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji42 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji15 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji16 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji17 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji18 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji19 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji20 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji21 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji22 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji23 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji24 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji25 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji26 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji27 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji28 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji08 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji09 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji10 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji11 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji12 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji13 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji14 As System.Windows.Forms.Label
    Friend WithEvents lblGyoji05 As System.Windows.Forms.Label
    ''' <summary>
    ''' This family member is declared last even though its suffix falls mid-range, which confirms
    ''' that the declaration list follows no index order.
    ''' </summary>
    Friend WithEvents lblRokki18 As System.Windows.Forms.Label

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

End Class
