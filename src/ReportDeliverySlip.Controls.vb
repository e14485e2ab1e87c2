Partial Public Class ReportDeliverySlip
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "コントロール"

    ''' <summary>
    ''' Each control is held in a Private WithEvents field. Any method in this class, in any partial
    ''' part, can bind to its events with a Handles clause naming the field, and no other class can
    ''' reach the field directly. Assigning a different instance to a field moves those Handles
    ''' bindings to the new instance, and setting it to Nothing detaches them.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label2 is typed as a SectionReportModel.Label, so a Handles clause on it can name only
    ''' events that class raises; changing the field to another control type changes that set and
    ''' can break such clauses.
    ''' </summary>
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A TextBox, unlike a Label here, exposes DataField and OutputFormat, so its printed value can
    ''' be taken from a field of the report's data and formatted before it is drawn.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each field starts as Nothing, and reading a property through one before an instance is
    ''' assigned raises a NullReferenceException, so code that touches these controls must run after
    ''' they are created.
    ''' </summary>
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' KyakuName, KyakuName2, Urkin and Urkei are the only fields here that do not follow the
    ''' Label/TextBox numbering. Renaming any of them, or any other field, means changing every
    ''' Handles clause and reference to it in the class at the same time, or the class will not
    ''' compile.
    ''' </summary>
    Private WithEvents KyakuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Declaring a field does not put a control on the slip: a control prints only when it sits in
    ''' the Controls collection of one of the report's sections, and the field merely refers to it.
    ''' </summary>
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Picture1 is the only Picture field, and it shows the image assigned to its Image property.
    ''' </summary>
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' GroupHeader1 and the other group header fields are sections rather than controls placed
    ''' inside sections; a GroupHeader starts a new group each time the value of the field named in
    ''' its DataField changes from one record to the next.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A TextBox in a group footer can total values per group through its SummaryType and
    ''' SummaryGroup properties, where SummaryGroup names the group header whose breaks reset that
    ''' total.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Urkin and Urkei are TextBoxes like the numbered ones and carry the same DataField and
    ''' OutputFormat properties; their names give them no behaviour beyond what code in the class
    ''' does with them.
    ''' </summary>
    Private WithEvents Urkin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Urkei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' KyakuName2 and KyakuName are two distinct TextBox instances, so each must be given its own
    ''' value or data field.
    ''' </summary>
    Private WithEvents KyakuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Which group encloses which depends on the order of the group headers among the report's
    ''' sections, with the first being the outermost, and not on the digit in each name.
    ''' </summary>
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Removing a group header field while a Handles clause or other code in the class still names
    ''' it stops the class from compiling.
    ''' </summary>
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' The labels are declared from Label102 down to Label43. The order of field declarations has
    ''' no effect on where the controls print or in what order they are drawn, so reordering this
    ''' list changes nothing on the slip.
    ''' </summary>
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label102 down to Label43 make sixty fields, and because each is WithEvents the compiler
    ''' gives each one a property wrapper even when no Handles clause names it.
    ''' </summary>
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A label's Text stays as set unless code assigns it at run time, so changing the wording one
    ''' of these labels prints means changing the value given to its Text, not this declaration.
    ''' </summary>
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The #End Region that follows only folds this block in the editor and has no effect on the
    ''' compiled class.
    ''' </summary>
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class
