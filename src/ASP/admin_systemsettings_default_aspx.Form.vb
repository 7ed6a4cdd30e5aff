' Builds the control tree for a system settings administration page: a server form holding a
' script manager, an AJAX manager, a script block and one AJAX panel, followed by the page's
' closing markup. Each builder creates one control, stores the named ones in the page's members,
' attaches its children through IParserAccessor.AddParsedSubObject in a fixed order, records trace
' data and then returns the control. The form builder calls the panel builder, which calls the
' builders for the image, tab strip, multi-page, save buttons, validators, text boxes, text area
' and code block, so the whole tree is created depth-first while the form is built. Literal
' controls placed between these children carry the raw HTML around them, so the order of the calls
' decides the order of the output.
Option Strict Off
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlMainPanel Control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        ' __ctrl is only the value handed back; it is filled from __ctrl1 at the very end, after
        ' every child is attached and the trace data is recorded, so the reference returned is the
        ' finished panel.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxPanel
        ' A new RadAjaxPanel is created on each call, so calling this builder a second time would
        ' make a second panel and leave MainPanel pointing at that one instead of the first.
        __ctrl1 = New Global.Telerik.Web.UI.RadAjaxPanel
        ' The page member is set before any property or child, so the page's own code works with
        ' the same instance that is configured below and later placed inside form1.
        Me.MainPanel = __ctrl1
        ' ApplyStyleSheetSkin applies the skin from the page's style sheet theme. It runs before
        ' ID, Width, Height and CssClass are assigned, so those explicit assignments overwrite any
        ' value the skin gave for the same properties.
        Me.MainPanel.ApplyStyleSheetSkin(Me)
        ' FindControl lookups for "MainPanel" and the client ID rendered for the panel are both
        ' derived from this string, so renaming it changes how the panel is found.
        __ctrl1.ID = "MainPanel"
        ' AddParsedSubObject is protected on Control and is reachable from outside only through
        ' the explicitly implemented IParserAccessor interface, so this cast is what lets the
        ' builder attach children to the panel.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl1,System.Web.UI.IParserAccessor)
        ' Unit(100, Percentage) renders as a 100% width, so the panel stretches to the width of
        ' its container instead of shrinking to its content; the next line does the same for
        ' height.
        __ctrl1.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl1.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        ' Assigned after the skin was applied, so this class name replaces any CssClass the skin
        ' supplied.
        __ctrl1.CssClass = "mainPanel"
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        ' Children are attached in exactly this sequence, alternating literal markup with server
        ' controls. Each literal holds the HTML text between two controls, so moving or dropping
        ' one call separates a control from the markup that surrounds it in the output.
        __ctrl2 = Me.__BuildControl__control46
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        ' Image2 is the first server control in the panel, placed between the first two literals
        ' and ahead of the tab strip, so it is output before the tabs.
        __ctrl3 = Me.__BuildControlImage2
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        ' Literal builders carry numeric suffixes that jump, from 47 to 67 and then to 1027, and
        ' later skip 1028, 1030 and 1117; the suffixes do not describe position, so find a literal
        ' by the call next to it rather than by its number.
        __ctrl4 = Me.__BuildControl__control47
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadTabStrip
        ' The tab strip is attached ahead of RadMultiPage1 with a single literal between them, so
        ' the strip is output before the page views it sits beside.
        __ctrl5 = Me.__BuildControlRadTabStrip1
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control67
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadMultiPage
        ' RadMultiPage1 and everything built beneath it are created within this one call, so all
        ' the tab content already exists by the time the save buttons are attached.
        __ctrl7 = Me.__BuildControlRadMultiPage1
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control1027
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.WebControls.LinkButton
        ' SaveButton and SaveCloseButton are children of the panel itself rather than of the
        ' multi-page, so they stay in the output whichever page view the multi-page shows.
        __ctrl9 = Me.__BuildControlSaveButton
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control1029
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.WebControls.LinkButton
        ' SaveCloseButton comes after SaveButton with a literal between them, so the two buttons
        ' are output one after the other in that order.
        __ctrl11 = Me.__BuildControlSaveCloseButton
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control1031
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' The validators are children of the panel, not of the tab pages. Their numeric suffixes
        ' do not follow the call order: RequiredFieldValidator3 comes before 1, and 20 is attached
        ' between 12 and 13, so locate a validator by name when changing it, not by counting
        ' positions.
        __ctrl13 = Me.__BuildControlRequiredFieldValidator3
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control1032
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl15 = Me.__BuildControlRequiredFieldValidator1
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control1033
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl17 = Me.__BuildControlRequiredFieldValidator6
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control1034
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl19 = Me.__BuildControlRequiredFieldValidator7
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As Global.System.Web.UI.LiteralControl
        __ctrl20 = Me.__BuildControl__control1035
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl21 = Me.__BuildControlRequiredFieldValidator8
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.System.Web.UI.LiteralControl
        __ctrl22 = Me.__BuildControl__control1036
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl23 = Me.__BuildControlRequiredFieldValidator9
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As Global.System.Web.UI.LiteralControl
        __ctrl24 = Me.__BuildControl__control1037
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl25 = Me.__BuildControlRequiredFieldValidator10
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As Global.System.Web.UI.LiteralControl
        __ctrl26 = Me.__BuildControl__control1038
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl27 = Me.__BuildControlRequiredFieldValidator11
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As Global.System.Web.UI.LiteralControl
        __ctrl28 = Me.__BuildControl__control1039
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl29 = Me.__BuildControlRequiredFieldValidator12
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As Global.System.Web.UI.LiteralControl
        __ctrl30 = Me.__BuildControl__control1040
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' RequiredFieldValidator20 sits here between 12 and 13 of the same run; moving it would
        ' only change where its message text is output, since each validator is attached as its
        ' own child.
        __ctrl31 = Me.__BuildControlRequiredFieldValidator20
        __parser.AddParsedSubObject(__ctrl31)
        Dim __ctrl32 As Global.System.Web.UI.LiteralControl
        __ctrl32 = Me.__BuildControl__control1041
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl33 = Me.__BuildControlRequiredFieldValidator13
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As Global.System.Web.UI.LiteralControl
        __ctrl34 = Me.__BuildControl__control1042
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl35 = Me.__BuildControlRequiredFieldValidator14
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As Global.System.Web.UI.LiteralControl
        __ctrl36 = Me.__BuildControl__control1043
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl37 = Me.__BuildControlRequiredFieldValidator15
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl38 As Global.System.Web.UI.LiteralControl
        __ctrl38 = Me.__BuildControl__control1044
        __parser.AddParsedSubObject(__ctrl38)
        Dim __ctrl39 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl39 = Me.__BuildControlRequiredFieldValidator16
        __parser.AddParsedSubObject(__ctrl39)
        Dim __ctrl40 As Global.System.Web.UI.LiteralControl
        __ctrl40 = Me.__BuildControl__control1045
        __parser.AddParsedSubObject(__ctrl40)
        Dim __ctrl41 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl41 = Me.__BuildControlRequiredFieldValidator17
        __parser.AddParsedSubObject(__ctrl41)
        Dim __ctrl42 As Global.System.Web.UI.LiteralControl
        __ctrl42 = Me.__BuildControl__control1046
        __parser.AddParsedSubObject(__ctrl42)
        Dim __ctrl43 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl43 = Me.__BuildControlRequiredFieldValidator18
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl44 As Global.System.Web.UI.LiteralControl
        __ctrl44 = Me.__BuildControl__control1047
        __parser.AddParsedSubObject(__ctrl44)
        Dim __ctrl45 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl45 = Me.__BuildControlRequiredFieldValidator19
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl46 As Global.System.Web.UI.LiteralControl
        __ctrl46 = Me.__BuildControl__control1048
        __parser.AddParsedSubObject(__ctrl46)
        Dim __ctrl47 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ' After the first required-field run comes a run of RegularExpressionValidators; again the
        ' order ignores the suffixes, with 18 placed between 10 and 11, and 37, 38 and 49 placed
        ' after 31.
        __ctrl47 = Me.__BuildControlRegularExpressionValidator1
        __parser.AddParsedSubObject(__ctrl47)
        Dim __ctrl48 As Global.System.Web.UI.LiteralControl
        __ctrl48 = Me.__BuildControl__control1049
        __parser.AddParsedSubObject(__ctrl48)
        Dim __ctrl49 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl49 = Me.__BuildControlRegularExpressionValidator2
        __parser.AddParsedSubObject(__ctrl49)
        Dim __ctrl50 As Global.System.Web.UI.LiteralControl
        __ctrl50 = Me.__BuildControl__control1050
        __parser.AddParsedSubObject(__ctrl50)
        Dim __ctrl51 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl51 = Me.__BuildControlRegularExpressionValidator3
        __parser.AddParsedSubObject(__ctrl51)
        Dim __ctrl52 As Global.System.Web.UI.LiteralControl
        __ctrl52 = Me.__BuildControl__control1051
        __parser.AddParsedSubObject(__ctrl52)
        Dim __ctrl53 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl53 = Me.__BuildControlRegularExpressionValidator4
        __parser.AddParsedSubObject(__ctrl53)
        Dim __ctrl54 As Global.System.Web.UI.LiteralControl
        __ctrl54 = Me.__BuildControl__control1052
        __parser.AddParsedSubObject(__ctrl54)
        Dim __ctrl55 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl55 = Me.__BuildControlRegularExpressionValidator5
        __parser.AddParsedSubObject(__ctrl55)
        Dim __ctrl56 As Global.System.Web.UI.LiteralControl
        __ctrl56 = Me.__BuildControl__control1053
        __parser.AddParsedSubObject(__ctrl56)
        Dim __ctrl57 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl57 = Me.__BuildControlRegularExpressionValidator6
        __parser.AddParsedSubObject(__ctrl57)
        Dim __ctrl58 As Global.System.Web.UI.LiteralControl
        __ctrl58 = Me.__BuildControl__control1054
        __parser.AddParsedSubObject(__ctrl58)
        Dim __ctrl59 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl59 = Me.__BuildControlRegularExpressionValidator7
        __parser.AddParsedSubObject(__ctrl59)
        Dim __ctrl60 As Global.System.Web.UI.LiteralControl
        __ctrl60 = Me.__BuildControl__control1055
        __parser.AddParsedSubObject(__ctrl60)
        Dim __ctrl61 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl61 = Me.__BuildControlRegularExpressionValidator8
        __parser.AddParsedSubObject(__ctrl61)
        Dim __ctrl62 As Global.System.Web.UI.LiteralControl
        __ctrl62 = Me.__BuildControl__control1056
        __parser.AddParsedSubObject(__ctrl62)
        Dim __ctrl63 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl63 = Me.__BuildControlRegularExpressionValidator9
        __parser.AddParsedSubObject(__ctrl63)
        Dim __ctrl64 As Global.System.Web.UI.LiteralControl
        __ctrl64 = Me.__BuildControl__control1057
        __parser.AddParsedSubObject(__ctrl64)
        Dim __ctrl65 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl65 = Me.__BuildControlRegularExpressionValidator10
        __parser.AddParsedSubObject(__ctrl65)
        Dim __ctrl66 As Global.System.Web.UI.LiteralControl
        __ctrl66 = Me.__BuildControl__control1058
        __parser.AddParsedSubObject(__ctrl66)
        Dim __ctrl67 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ' RegularExpressionValidator18 is attached here between 10 and 11, out of numeric order
        ' like the other outliers in this run.
        __ctrl67 = Me.__BuildControlRegularExpressionValidator18
        __parser.AddParsedSubObject(__ctrl67)
        Dim __ctrl68 As Global.System.Web.UI.LiteralControl
        __ctrl68 = Me.__BuildControl__control1059
        __parser.AddParsedSubObject(__ctrl68)
        Dim __ctrl69 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl69 = Me.__BuildControlRegularExpressionValidator11
        __parser.AddParsedSubObject(__ctrl69)
        Dim __ctrl70 As Global.System.Web.UI.LiteralControl
        __ctrl70 = Me.__BuildControl__control1060
        __parser.AddParsedSubObject(__ctrl70)
        Dim __ctrl71 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl71 = Me.__BuildControlRegularExpressionValidator12
        __parser.AddParsedSubObject(__ctrl71)
        Dim __ctrl72 As Global.System.Web.UI.LiteralControl
        __ctrl72 = Me.__BuildControl__control1061
        __parser.AddParsedSubObject(__ctrl72)
        Dim __ctrl73 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl73 = Me.__BuildControlRegularExpressionValidator13
        __parser.AddParsedSubObject(__ctrl73)
        Dim __ctrl74 As Global.System.Web.UI.LiteralControl
        __ctrl74 = Me.__BuildControl__control1062
        __parser.AddParsedSubObject(__ctrl74)
        Dim __ctrl75 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl75 = Me.__BuildControlRegularExpressionValidator14
        __parser.AddParsedSubObject(__ctrl75)
        Dim __ctrl76 As Global.System.Web.UI.LiteralControl
        __ctrl76 = Me.__BuildControl__control1063
        __parser.AddParsedSubObject(__ctrl76)
        Dim __ctrl77 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl77 = Me.__BuildControlRegularExpressionValidator15
        __parser.AddParsedSubObject(__ctrl77)
        Dim __ctrl78 As Global.System.Web.UI.LiteralControl
        __ctrl78 = Me.__BuildControl__control1064
        __parser.AddParsedSubObject(__ctrl78)
        Dim __ctrl79 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl79 = Me.__BuildControlRegularExpressionValidator16
        __parser.AddParsedSubObject(__ctrl79)
        Dim __ctrl80 As Global.System.Web.UI.LiteralControl
        __ctrl80 = Me.__BuildControl__control1065
        __parser.AddParsedSubObject(__ctrl80)
        Dim __ctrl81 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl81 = Me.__BuildControlRegularExpressionValidator17
        __parser.AddParsedSubObject(__ctrl81)
        Dim __ctrl82 As Global.System.Web.UI.LiteralControl
        __ctrl82 = Me.__BuildControl__control1066
        __parser.AddParsedSubObject(__ctrl82)
        Dim __ctrl83 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl83 = Me.__BuildControlRegularExpressionValidator19
        __parser.AddParsedSubObject(__ctrl83)
        Dim __ctrl84 As Global.System.Web.UI.LiteralControl
        __ctrl84 = Me.__BuildControl__control1067
        __parser.AddParsedSubObject(__ctrl84)
        Dim __ctrl85 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl85 = Me.__BuildControlRegularExpressionValidator20
        __parser.AddParsedSubObject(__ctrl85)
        Dim __ctrl86 As Global.System.Web.UI.LiteralControl
        __ctrl86 = Me.__BuildControl__control1068
        __parser.AddParsedSubObject(__ctrl86)
        Dim __ctrl87 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl87 = Me.__BuildControlRegularExpressionValidator21
        __parser.AddParsedSubObject(__ctrl87)
        Dim __ctrl88 As Global.System.Web.UI.LiteralControl
        __ctrl88 = Me.__BuildControl__control1069
        __parser.AddParsedSubObject(__ctrl88)
        Dim __ctrl89 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl89 = Me.__BuildControlRegularExpressionValidator22
        __parser.AddParsedSubObject(__ctrl89)
        Dim __ctrl90 As Global.System.Web.UI.LiteralControl
        __ctrl90 = Me.__BuildControl__control1070
        __parser.AddParsedSubObject(__ctrl90)
        Dim __ctrl91 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl91 = Me.__BuildControlRegularExpressionValidator23
        __parser.AddParsedSubObject(__ctrl91)
        Dim __ctrl92 As Global.System.Web.UI.LiteralControl
        __ctrl92 = Me.__BuildControl__control1071
        __parser.AddParsedSubObject(__ctrl92)
        Dim __ctrl93 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl93 = Me.__BuildControlRegularExpressionValidator24
        __parser.AddParsedSubObject(__ctrl93)
        Dim __ctrl94 As Global.System.Web.UI.LiteralControl
        __ctrl94 = Me.__BuildControl__control1072
        __parser.AddParsedSubObject(__ctrl94)
        Dim __ctrl95 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl95 = Me.__BuildControlRegularExpressionValidator25
        __parser.AddParsedSubObject(__ctrl95)
        Dim __ctrl96 As Global.System.Web.UI.LiteralControl
        __ctrl96 = Me.__BuildControl__control1073
        __parser.AddParsedSubObject(__ctrl96)
        Dim __ctrl97 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl97 = Me.__BuildControlRegularExpressionValidator26
        __parser.AddParsedSubObject(__ctrl97)
        Dim __ctrl98 As Global.System.Web.UI.LiteralControl
        __ctrl98 = Me.__BuildControl__control1074
        __parser.AddParsedSubObject(__ctrl98)
        Dim __ctrl99 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl99 = Me.__BuildControlRegularExpressionValidator27
        __parser.AddParsedSubObject(__ctrl99)
        Dim __ctrl100 As Global.System.Web.UI.LiteralControl
        __ctrl100 = Me.__BuildControl__control1075
        __parser.AddParsedSubObject(__ctrl100)
        Dim __ctrl101 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl101 = Me.__BuildControlRegularExpressionValidator28
        __parser.AddParsedSubObject(__ctrl101)
        Dim __ctrl102 As Global.System.Web.UI.LiteralControl
        __ctrl102 = Me.__BuildControl__control1076
        __parser.AddParsedSubObject(__ctrl102)
        Dim __ctrl103 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl103 = Me.__BuildControlRegularExpressionValidator29
        __parser.AddParsedSubObject(__ctrl103)
        Dim __ctrl104 As Global.System.Web.UI.LiteralControl
        __ctrl104 = Me.__BuildControl__control1077
        __parser.AddParsedSubObject(__ctrl104)
        Dim __ctrl105 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl105 = Me.__BuildControlRegularExpressionValidator30
        __parser.AddParsedSubObject(__ctrl105)
        Dim __ctrl106 As Global.System.Web.UI.LiteralControl
        __ctrl106 = Me.__BuildControl__control1078
        __parser.AddParsedSubObject(__ctrl106)
        Dim __ctrl107 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl107 = Me.__BuildControlRegularExpressionValidator31
        __parser.AddParsedSubObject(__ctrl107)
        Dim __ctrl108 As Global.System.Web.UI.LiteralControl
        __ctrl108 = Me.__BuildControl__control1079
        __parser.AddParsedSubObject(__ctrl108)
        Dim __ctrl109 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ' RegularExpressionValidator37, 38 and 49 close the first regular expression run; 32 to 36
        ' and 39 to 48 are attached further down, after a second required-field run.
        __ctrl109 = Me.__BuildControlRegularExpressionValidator37
        __parser.AddParsedSubObject(__ctrl109)
        Dim __ctrl110 As Global.System.Web.UI.LiteralControl
        __ctrl110 = Me.__BuildControl__control1080
        __parser.AddParsedSubObject(__ctrl110)
        Dim __ctrl111 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl111 = Me.__BuildControlRegularExpressionValidator38
        __parser.AddParsedSubObject(__ctrl111)
        Dim __ctrl112 As Global.System.Web.UI.LiteralControl
        __ctrl112 = Me.__BuildControl__control1081
        __parser.AddParsedSubObject(__ctrl112)
        Dim __ctrl113 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl113 = Me.__BuildControlRegularExpressionValidator49
        __parser.AddParsedSubObject(__ctrl113)
        Dim __ctrl114 As Global.System.Web.UI.LiteralControl
        __ctrl114 = Me.__BuildControl__control1082
        __parser.AddParsedSubObject(__ctrl114)
        Dim __ctrl115 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' A second run of RequiredFieldValidators starts here with 4 and 5 and then 21 to 24,
        ' followed by regular expression validators 32 to 36 and 39 to 48, and a last
        ' required-field run of 2 and 25 to 28.
        __ctrl115 = Me.__BuildControlRequiredFieldValidator4
        __parser.AddParsedSubObject(__ctrl115)
        Dim __ctrl116 As Global.System.Web.UI.LiteralControl
        __ctrl116 = Me.__BuildControl__control1083
        __parser.AddParsedSubObject(__ctrl116)
        Dim __ctrl117 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl117 = Me.__BuildControlRequiredFieldValidator5
        __parser.AddParsedSubObject(__ctrl117)
        Dim __ctrl118 As Global.System.Web.UI.LiteralControl
        __ctrl118 = Me.__BuildControl__control1084
        __parser.AddParsedSubObject(__ctrl118)
        Dim __ctrl119 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl119 = Me.__BuildControlRequiredFieldValidator21
        __parser.AddParsedSubObject(__ctrl119)
        Dim __ctrl120 As Global.System.Web.UI.LiteralControl
        __ctrl120 = Me.__BuildControl__control1085
        __parser.AddParsedSubObject(__ctrl120)
        Dim __ctrl121 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl121 = Me.__BuildControlRequiredFieldValidator22
        __parser.AddParsedSubObject(__ctrl121)
        Dim __ctrl122 As Global.System.Web.UI.LiteralControl
        __ctrl122 = Me.__BuildControl__control1086
        __parser.AddParsedSubObject(__ctrl122)
        Dim __ctrl123 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl123 = Me.__BuildControlRequiredFieldValidator23
        __parser.AddParsedSubObject(__ctrl123)
        Dim __ctrl124 As Global.System.Web.UI.LiteralControl
        __ctrl124 = Me.__BuildControl__control1087
        __parser.AddParsedSubObject(__ctrl124)
        Dim __ctrl125 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl125 = Me.__BuildControlRequiredFieldValidator24
        __parser.AddParsedSubObject(__ctrl125)
        Dim __ctrl126 As Global.System.Web.UI.LiteralControl
        __ctrl126 = Me.__BuildControl__control1088
        __parser.AddParsedSubObject(__ctrl126)
        Dim __ctrl127 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ' RegularExpressionValidator32 opens the second regular expression run; 37 and 38 are
        ' missing from the middle of it because they were attached earlier, so the run jumps from
        ' 36 straight to 39.
        __ctrl127 = Me.__BuildControlRegularExpressionValidator32
        __parser.AddParsedSubObject(__ctrl127)
        Dim __ctrl128 As Global.System.Web.UI.LiteralControl
        __ctrl128 = Me.__BuildControl__control1089
        __parser.AddParsedSubObject(__ctrl128)
        Dim __ctrl129 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl129 = Me.__BuildControlRegularExpressionValidator33
        __parser.AddParsedSubObject(__ctrl129)
        Dim __ctrl130 As Global.System.Web.UI.LiteralControl
        __ctrl130 = Me.__BuildControl__control1090
        __parser.AddParsedSubObject(__ctrl130)
        Dim __ctrl131 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl131 = Me.__BuildControlRegularExpressionValidator34
        __parser.AddParsedSubObject(__ctrl131)
        Dim __ctrl132 As Global.System.Web.UI.LiteralControl
        __ctrl132 = Me.__BuildControl__control1091
        __parser.AddParsedSubObject(__ctrl132)
        Dim __ctrl133 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl133 = Me.__BuildControlRegularExpressionValidator35
        __parser.AddParsedSubObject(__ctrl133)
        Dim __ctrl134 As Global.System.Web.UI.LiteralControl
        __ctrl134 = Me.__BuildControl__control1092
        __parser.AddParsedSubObject(__ctrl134)
        Dim __ctrl135 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl135 = Me.__BuildControlRegularExpressionValidator36
        __parser.AddParsedSubObject(__ctrl135)
        Dim __ctrl136 As Global.System.Web.UI.LiteralControl
        __ctrl136 = Me.__BuildControl__control1093
        __parser.AddParsedSubObject(__ctrl136)
        Dim __ctrl137 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl137 = Me.__BuildControlRegularExpressionValidator39
        __parser.AddParsedSubObject(__ctrl137)
        Dim __ctrl138 As Global.System.Web.UI.LiteralControl
        __ctrl138 = Me.__BuildControl__control1094
        __parser.AddParsedSubObject(__ctrl138)
        Dim __ctrl139 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl139 = Me.__BuildControlRegularExpressionValidator40
        __parser.AddParsedSubObject(__ctrl139)
        Dim __ctrl140 As Global.System.Web.UI.LiteralControl
        __ctrl140 = Me.__BuildControl__control1095
        __parser.AddParsedSubObject(__ctrl140)
        Dim __ctrl141 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl141 = Me.__BuildControlRegularExpressionValidator41
        __parser.AddParsedSubObject(__ctrl141)
        Dim __ctrl142 As Global.System.Web.UI.LiteralControl
        __ctrl142 = Me.__BuildControl__control1096
        __parser.AddParsedSubObject(__ctrl142)
        Dim __ctrl143 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl143 = Me.__BuildControlRegularExpressionValidator42
        __parser.AddParsedSubObject(__ctrl143)
        Dim __ctrl144 As Global.System.Web.UI.LiteralControl
        __ctrl144 = Me.__BuildControl__control1097
        __parser.AddParsedSubObject(__ctrl144)
        Dim __ctrl145 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl145 = Me.__BuildControlRegularExpressionValidator43
        __parser.AddParsedSubObject(__ctrl145)
        Dim __ctrl146 As Global.System.Web.UI.LiteralControl
        __ctrl146 = Me.__BuildControl__control1098
        __parser.AddParsedSubObject(__ctrl146)
        Dim __ctrl147 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl147 = Me.__BuildControlRegularExpressionValidator44
        __parser.AddParsedSubObject(__ctrl147)
        Dim __ctrl148 As Global.System.Web.UI.LiteralControl
        __ctrl148 = Me.__BuildControl__control1099
        __parser.AddParsedSubObject(__ctrl148)
        Dim __ctrl149 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl149 = Me.__BuildControlRegularExpressionValidator45
        __parser.AddParsedSubObject(__ctrl149)
        Dim __ctrl150 As Global.System.Web.UI.LiteralControl
        __ctrl150 = Me.__BuildControl__control1100
        __parser.AddParsedSubObject(__ctrl150)
        Dim __ctrl151 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl151 = Me.__BuildControlRegularExpressionValidator46
        __parser.AddParsedSubObject(__ctrl151)
        Dim __ctrl152 As Global.System.Web.UI.LiteralControl
        __ctrl152 = Me.__BuildControl__control1101
        __parser.AddParsedSubObject(__ctrl152)
        Dim __ctrl153 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl153 = Me.__BuildControlRegularExpressionValidator47
        __parser.AddParsedSubObject(__ctrl153)
        Dim __ctrl154 As Global.System.Web.UI.LiteralControl
        __ctrl154 = Me.__BuildControl__control1102
        __parser.AddParsedSubObject(__ctrl154)
        Dim __ctrl155 As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl155 = Me.__BuildControlRegularExpressionValidator48
        __parser.AddParsedSubObject(__ctrl155)
        Dim __ctrl156 As Global.System.Web.UI.LiteralControl
        __ctrl156 = Me.__BuildControl__control1103
        __parser.AddParsedSubObject(__ctrl156)
        Dim __ctrl157 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' RequiredFieldValidator2 opens the last required-field run even though its suffix is the
        ' lowest; 25 to 28 follow it in order.
        __ctrl157 = Me.__BuildControlRequiredFieldValidator2
        __parser.AddParsedSubObject(__ctrl157)
        Dim __ctrl158 As Global.System.Web.UI.LiteralControl
        __ctrl158 = Me.__BuildControl__control1104
        __parser.AddParsedSubObject(__ctrl158)
        Dim __ctrl159 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl159 = Me.__BuildControlRequiredFieldValidator25
        __parser.AddParsedSubObject(__ctrl159)
        Dim __ctrl160 As Global.System.Web.UI.LiteralControl
        __ctrl160 = Me.__BuildControl__control1105
        __parser.AddParsedSubObject(__ctrl160)
        Dim __ctrl161 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl161 = Me.__BuildControlRequiredFieldValidator26
        __parser.AddParsedSubObject(__ctrl161)
        Dim __ctrl162 As Global.System.Web.UI.LiteralControl
        __ctrl162 = Me.__BuildControl__control1106
        __parser.AddParsedSubObject(__ctrl162)
        Dim __ctrl163 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl163 = Me.__BuildControlRequiredFieldValidator27
        __parser.AddParsedSubObject(__ctrl163)
        Dim __ctrl164 As Global.System.Web.UI.LiteralControl
        __ctrl164 = Me.__BuildControl__control1107
        __parser.AddParsedSubObject(__ctrl164)
        Dim __ctrl165 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl165 = Me.__BuildControlRequiredFieldValidator28
        __parser.AddParsedSubObject(__ctrl165)
        Dim __ctrl166 As Global.System.Web.UI.LiteralControl
        __ctrl166 = Me.__BuildControl__control1108
        __parser.AddParsedSubObject(__ctrl166)
        Dim __ctrl167 As Global.System.Web.UI.WebControls.ValidationSummary
        ' ValidationSummary1 is attached after every validator, so its output follows theirs in
        ' the panel; it collects the error messages of validators in its validation group wherever
        ' those validators sit in the tree.
        __ctrl167 = Me.__BuildControlValidationSummary1
        __parser.AddParsedSubObject(__ctrl167)
        Dim __ctrl168 As Global.System.Web.UI.LiteralControl
        __ctrl168 = Me.__BuildControl__control1109
        __parser.AddParsedSubObject(__ctrl168)
        Dim __ctrl169 As Global.System.Web.UI.WebControls.TextBox
        ' Three pairs of TextBox controls follow, HiddenTitleLogoFileName with TitleLogoChanged,
        ' HiddenDialogLogoFileName with DialogLogoChanged and HiddenMobileLogoFileName with
        ' MobileLogoChanged, each pair attached in that order with a literal between every
        ' control.
        __ctrl169 = Me.__BuildControlHiddenTitleLogoFileName
        __parser.AddParsedSubObject(__ctrl169)
        Dim __ctrl170 As Global.System.Web.UI.LiteralControl
        __ctrl170 = Me.__BuildControl__control1110
        __parser.AddParsedSubObject(__ctrl170)
        Dim __ctrl171 As Global.System.Web.UI.WebControls.TextBox
        ' TitleLogoChanged is an ordinary server TextBox inside form1, so whatever value it holds
        ' is posted back with the form like any other input and can be read from its Text property
        ' on postback.
        __ctrl171 = Me.__BuildControlTitleLogoChanged
        __parser.AddParsedSubObject(__ctrl171)
        Dim __ctrl172 As Global.System.Web.UI.LiteralControl
        __ctrl172 = Me.__BuildControl__control1111
        __parser.AddParsedSubObject(__ctrl172)
        Dim __ctrl173 As Global.System.Web.UI.WebControls.TextBox
        ' The dialog pair repeats the shape of the title pair, a file-name box then its changed
        ' box; adding or removing one box means keeping its neighbouring literal in step so the
        ' markup around the next pair stays intact.
        __ctrl173 = Me.__BuildControlHiddenDialogLogoFileName
        __parser.AddParsedSubObject(__ctrl173)
        Dim __ctrl174 As Global.System.Web.UI.LiteralControl
        __ctrl174 = Me.__BuildControl__control1112
        __parser.AddParsedSubObject(__ctrl174)
        Dim __ctrl175 As Global.System.Web.UI.WebControls.TextBox
        __ctrl175 = Me.__BuildControlDialogLogoChanged
        __parser.AddParsedSubObject(__ctrl175)
        Dim __ctrl176 As Global.System.Web.UI.LiteralControl
        __ctrl176 = Me.__BuildControl__control1113
        __parser.AddParsedSubObject(__ctrl176)
        Dim __ctrl177 As Global.System.Web.UI.WebControls.TextBox
        ' The mobile pair is the last of the three and is followed directly by the text area, not
        ' by another TextBox.
        __ctrl177 = Me.__BuildControlHiddenMobileLogoFileName
        __parser.AddParsedSubObject(__ctrl177)
        Dim __ctrl178 As Global.System.Web.UI.LiteralControl
        __ctrl178 = Me.__BuildControl__control1114
        __parser.AddParsedSubObject(__ctrl178)
        Dim __ctrl179 As Global.System.Web.UI.WebControls.TextBox
        __ctrl179 = Me.__BuildControlMobileLogoChanged
        __parser.AddParsedSubObject(__ctrl179)
        Dim __ctrl180 As Global.System.Web.UI.LiteralControl
        __ctrl180 = Me.__BuildControl__control1115
        __parser.AddParsedSubObject(__ctrl180)
        Dim __ctrl181 As Global.System.Web.UI.HtmlControls.HtmlTextArea
        ' HiddenUsageTrackingCode is an HtmlTextArea, an HTML server control rather than a web
        ' control, so its content is read and written through its Value property, not through
        ' Text.
        __ctrl181 = Me.__BuildControlHiddenUsageTrackingCode
        __parser.AddParsedSubObject(__ctrl181)
        Dim __ctrl182 As Global.System.Web.UI.LiteralControl
        __ctrl182 = Me.__BuildControl__control1116
        __parser.AddParsedSubObject(__ctrl182)
        Dim __ctrl183 As Global.Telerik.Web.UI.RadCodeBlock
        ' RadCodeBlock2 is the last server control in the panel; only one closing literal follows
        ' it, so whatever it holds is output at the end of the panel's content.
        __ctrl183 = Me.__BuildControlRadCodeBlock2
        __parser.AddParsedSubObject(__ctrl183)
        Dim __ctrl184 As Global.System.Web.UI.LiteralControl
        ' The final literal is attached after RadCodeBlock2 and ends the panel's child list; any
        ' new child meant to sit inside the panel's markup must go before this call.
        __ctrl184 = Me.__BuildControl__control1118
        __parser.AddParsedSubObject(__ctrl184)

        ' Trace data is recorded only after the last child is attached, so the panel passed in is
        ' complete. The array holds the control, Nothing, two integers and a Boolean in that
        ' order, the same shape every builder here uses; the container builders pass False as the
        ' last value.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl1, Nothing, 24992, 211419, false})
        ' Both variables now refer to the same panel; copying into __ctrl just before returning
        ' keeps a single exit point for the builder.
        __ctrl = __ctrl1

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1119 Control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1119() As Global.System.Web.UI.LiteralControl
        ' Builds a fresh LiteralControl on each call; nothing here stores it in a page member, so
        ' it can only be reached through the collection it is attached to.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        ' The text is CR LF pairs (ChrW(13) followed by ChrW(10)) and indentation around a closing
        ' </div> tag. The tag ends whichever div element is open at this point of the output,
        ' which is directly after MainPanel's content in form1.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "

        ' Literal builders pass True as the last trace value where the form and panel builders
        ' pass False; the rest of the array has the same shape.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236411, 34, true})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlform1 Control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        ' As in the panel builder, __ctrl is only the return value and is filled last, after all
        ' children are attached and traced.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlForm
        ' A new HtmlForm is created on each call and stored in form1 before any child is attached,
        ' so the page member always refers to the form being filled.
        __ctrl1 = New Global.System.Web.UI.HtmlControls.HtmlForm
        ' Unlike MainPanel, the form gets no ApplyStyleSheetSkin call here, so no theme skin is
        ' applied to it by this builder.
        Me.form1 = __ctrl1
        __ctrl1.ID = "form1"
        ' The same cast as in the panel builder: AddParsedSubObject is only reachable through
        ' IParserAccessor because Control keeps it protected.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl1,System.Web.UI.IParserAccessor)
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control8
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadScriptManager
        ' RadScriptManager1 is attached before the AJAX manager, the script block and the panel;
        ' ASP.NET AJAX requires the script manager to appear before any control that needs it, so
        ' it must stay first among the form's server children.
        __ctrl3 = Me.__BuildControlRadScriptManager1
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control9
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadAjaxManager
        ' RadAjaxManager1 comes next, after the script manager and before MainPanel, so the
        ' manager is already in the form when the panel and its contents are built and attached.
        __ctrl5 = Me.__BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control44
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadScriptBlock
        ' RadScriptBlock1 sits between the AJAX manager and the panel, so any script it holds is
        ' output ahead of the panel's markup.
        __ctrl7 = Me.__BuildControlRadScriptBlock1
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control45
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadAjaxPanel
        ' Building MainPanel here runs its whole builder, which in turn builds the image, tab
        ' strip, multi-page, buttons, validators, text boxes, text area and code block, so form1
        ' holds the complete tree once this call returns.
        __ctrl9 = Me.__BuildControlMainPanel
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        ' The closing literal is attached after the panel, so its </div> tag lands after all of
        ' the panel's output and before the form's own end tag.
        __ctrl10 = Me.__BuildControl__control1119
        __parser.AddParsedSubObject(__ctrl10)

        ' The form's trace data is recorded after the panel's, because the panel builder has
        ' already run and recorded its own by the time this call is reached.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl1, Nothing, 16967, 219485, false})
        __ctrl = __ctrl1

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1120 Control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1120() As Global.System.Web.UI.LiteralControl
        ' Creates a standalone LiteralControl; unlike the literals in the form and panel builders,
        ' nothing in the code here attaches it to a parent.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Emits a CR LF pair and then the closing body and html tags, the last markup of the
        ' document; anything output after this literal would fall outside the html element.
        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</html>"

        ' The trace record has the same shape as the other literal builders, ending in True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236452, 18, true})

        Return __ctrl
    End Function

End Class
End Namespace
