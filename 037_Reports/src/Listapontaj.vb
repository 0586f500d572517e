Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports System
Imports System.Windows.Forms

Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.FlowChart
Imports Stimulsoft.Report.Units
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Dictionary
Imports System.ComponentModel.Design

Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' All six are String, since one As clause at the end of a VB.NET comma list types every name
    ''' in it. Each holds Nothing until assigned. Joining one with &amp; treats Nothing as an empty
    ''' string, but calling a member on it, such as Length or Trim, throws a NullReferenceException.
    ''' </summary>
    Public var_lunaRO, var_an, var_cf, var_densoc, var_d1, var_d2 As String

    ''' <summary>
    ''' Only the numbers 29, 30 and 31 exist here, with no matching fields for 1 to 28 in this
    ''' class. All three are String and hold Nothing until assigned.
    ''' </summary>
    Public wZ29, wZ30, wZ31 As String

    ''' <summary>
    ''' This String holds Nothing until assigned, under the same concatenation rule as the fields on
    ''' the first line.
    ''' </summary>
    Public wAdresa As String

    ''' <summary>
    ''' Thirty-one Boolean fields, Sb1 to Sb31, run over this line and the next four with no gaps in
    ''' the numbering. Each starts as False, so any flag never set reads as False rather than
    ''' failing. The last line stops at 31, so adding a field means extending that line.
    ''' </summary>
    Public Sb1, Sb2, Sb3, Sb4, Sb5, Sb6, Sb7 As Boolean
    ''' <summary>
    ''' Seven flags sit on each line, so line k of this group starts at 7 × (k − 1) + 1. For this
    ''' second line that is 7 × 1 + 1 = 8, and it ends at 7 × 2 = 14.
    ''' </summary>
    Public Sb8, Sb9, Sb10, Sb11, Sb12, Sb13, Sb14 As Boolean
    ''' <summary>
    ''' These are separate variables, not an array, so no loop counter can reach Sb15 to Sb21. Code
    ''' that sets all 31 must name each field, or look it up by a built name such as "Sb" &amp; n
    ''' through reflection.
    ''' </summary>
    Public Sb15, Sb16, Sb17, Sb18, Sb19, Sb20, Sb21 As Boolean
    ''' <summary>
    ''' This fourth line runs from 7 × 3 + 1 = 22 to 28. After it, 4 × 7 = 28 flags exist, so the
    ''' short line that follows adds only three.
    ''' </summary>
    Public Sb22, Sb23, Sb24, Sb25, Sb26, Sb27, Sb28 As Boolean
    ''' <summary>
    ''' 28 + 3 = 31 is the highest flag. A 32nd flag would need a new name here. The S line that
    ''' ends at S31 stops at the same number.
    ''' </summary>
    Public Sb29, Sb30, Sb31 As Boolean

    ''' <summary>
    ''' Thirty-one String fields, S1 to S31, numbered like Sb1 to Sb31 above. Each holds Nothing
    ''' until set, with the same &amp; versus member-call rule as the fields on the first line.
    ''' </summary>
    Public S1, S2, S3, S4, S5, S6, S7 As String
    ''' <summary>
    ''' S8 to S14 use the same seven-per-line split as Sb8 to Sb14. So an S field and the Sb field
    ''' with the same number sit in the same place on matching lines.
    ''' </summary>
    Public S8, S9, S10, S11, S12, S13, S14 As String
    ''' <summary>
    ''' As with the Sb flags, these are named fields, not array elements. Filling S15 to S21 from a
    ''' loop over day-like numbers 1 to 31 needs reflection by name, or a Select Case with one
    ''' branch per field.
    ''' </summary>
    Public S15, S16, S17, S18, S19, S20, S21 As String
    ''' <summary>
    ''' These are Public and have no setter logic, so any caller holding the report can assign them
    ''' at any time. Nothing in this class checks that all 31 were set before rendering.
    ''' </summary>
    Public S22, S23, S24, S25, S26, S27, S28 As String
    ''' <summary>
    ''' S29 to S31 close the set at 31, the same upper bound as Sb31 and wZ31. The numbers 29, 30
    ''' and 31 are the only ones that appear in all three field groups.
    ''' </summary>
    Public S29, S30, S31 As String

    ''' <summary>
    ''' Every component field from here down is Nothing until something assigns it, so code that
    ''' reads one must run after the components are created.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' A report title band prints once, at the start of the rendered report, not on every page.
    ''' </summary>
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    ''' <summary>
    ''' The numbers in these StiText names do not follow declaration order: Text7, Text46, Text34,
    ''' Text69 and so on. An exact-name search is the dependable way to find one of them.
    ''' </summary>
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text70 to Text83 run unbroken on this and the following lines, 83 − 70 + 1 = 14 fields.
    ''' Text69 sits just before them, after Text34.
    ''' </summary>
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text71 As Stimulsoft.Report.Components.StiText
    Public Text72 As Stimulsoft.Report.Components.StiText
    Public Text73 As Stimulsoft.Report.Components.StiText
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public Text76 As Stimulsoft.Report.Components.StiText
    Public Text77 As Stimulsoft.Report.Components.StiText
    Public Text78 As Stimulsoft.Report.Components.StiText
    Public Text79 As Stimulsoft.Report.Components.StiText
    Public Text80 As Stimulsoft.Report.Components.StiText
    Public Text81 As Stimulsoft.Report.Components.StiText
    Public Text82 As Stimulsoft.Report.Components.StiText
    Public Text83 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text132, Text134 and Text135 skip 133. Text133 is declared much later, right after
    ''' GroupHeader3, so a search for the run of numbers has to look there too.
    ''' </summary>
    Public Text132 As Stimulsoft.Report.Components.StiText
    Public Text134 As Stimulsoft.Report.Components.StiText
    Public Text135 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text32 and Text39 are the last StiText fields before HorizontalLinePrimitive4. That field's
    ''' type accepts only a StiHorizontalLinePrimitive or a subclass, so a text component cannot be
    ''' stored in it.
    ''' </summary>
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' HorizontalLinePrimitive4 is one of 14 horizontal line fields in this class:
    ''' HorizontalLinePrimitive1 to 13, each declared once, plus HorizontalLine2, whose name lacks
    ''' the Primitive part.
    ''' </summary>
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' A page footer band prints at the bottom of every rendered page.
    ''' </summary>
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    ''' <summary>
    ''' Text44 and Text31 are the only two StiText fields declared between PageFooter1 and
    ''' PageHeader1.
    ''' </summary>
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' A page header band prints at the top of every rendered page, so its texts repeat on each
    ''' page.
    ''' </summary>
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    ''' <summary>
    ''' Text3 opens the longest block of StiText fields before the first start point field. That
    ''' block runs 58 names, from Text3 to Text35, with numbers that jump about rather than ascend.
    ''' </summary>
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text68 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text2 and Text24 break the ascending run Text56, Text57, Text62 to Text68. The run then
    ''' resumes with Text58 to Text61, so those numbers are not declared in order.
    ''' </summary>
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text85 to Text113 climb by two, so every name here is odd. (113 − 85) / 2 + 1 = 15 fields.
    ''' Text86 is declared later in this block, not inside this run.
    ''' </summary>
    Public Text85 As Stimulsoft.Report.Components.StiText
    Public Text87 As Stimulsoft.Report.Components.StiText
    Public Text89 As Stimulsoft.Report.Components.StiText
    Public Text91 As Stimulsoft.Report.Components.StiText
    Public Text93 As Stimulsoft.Report.Components.StiText
    Public Text95 As Stimulsoft.Report.Components.StiText
    Public Text97 As Stimulsoft.Report.Components.StiText
    Public Text99 As Stimulsoft.Report.Components.StiText
    Public Text101 As Stimulsoft.Report.Components.StiText
    Public Text103 As Stimulsoft.Report.Components.StiText
    Public Text105 As Stimulsoft.Report.Components.StiText
    Public Text107 As Stimulsoft.Report.Components.StiText
    Public Text109 As Stimulsoft.Report.Components.StiText
    Public Text111 As Stimulsoft.Report.Components.StiText
    Public Text113 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text137 and Text140 follow the odd run that ends at Text113. Neither belongs to it, because
    ''' 140 is even and 137 − 113 = 24 is not one step of two.
    ''' </summary>
    Public Text137 As Stimulsoft.Report.Components.StiText
    Public Text140 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' From Text13 on, the block mixes small and large numbers: Text13, Text51, Text14 to Text36,
    ''' then Text142, Text86, Text15, Text9 and Text35.
    ''' </summary>
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text142 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text86 is the only even number between 85 and 113 declared in this block. It comes well
    ''' after the odd run Text85 to Text113 rather than inside it.
    ''' </summary>
    Public Text86 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Start point and end point components pair up by number, for example StartPointPrimitive1
    ''' with EndPointPrimitive1. The pairs are not declared next to each other, so removing or
    ''' renaming one half needs a search for its partner.
    ''' </summary>
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' StartPointPrimitive5 and EndPointPrimitive5 are declared back to back. StartPointPrimitive4,
    ''' just above, has its EndPointPrimitive4 far below, after EndPointPrimitive1.
    ''' </summary>
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' StartPointPrimitive1 has no end point beside it. EndPointPrimitive1 is declared after
    ''' HorizontalLinePrimitive12, next to EndPointPrimitive4.
    ''' </summary>
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' Numbers 36, 39, 40 and 41 each come with their end point on the next line. Here the start
    ''' and end of a pair share one number and sit together.
    ''' </summary>
    Public StartPointPrimitive36 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive39 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive39 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive40 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive40 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive41 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive41 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' HorizontalLinePrimitive2 and HorizontalLinePrimitive3 are declared in the middle of the
    ''' point fields. Horizontal lines are not grouped in one place: they turn up among the texts,
    ''' the points and the summary components.
    ''' </summary>
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' StartPointPrimitive3 is declared after 41, so point numbers do not rise through the list.
    ''' Pair 3 comes after pairs 36 to 41 and before 42.
    ''' </summary>
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive42 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive42 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive45 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive45 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive46 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive46 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive47 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive47 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive48 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive48 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Pairs 35 and 37 follow 48 here, and 36 was declared earlier. The numbering skips 38 at this
    ''' spot, and pair 38 is declared much later with 33 and 34.
    ''' </summary>
    Public StartPointPrimitive35 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive35 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive37 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' HorizontalLinePrimitive5 splits the point pairs 35 and 37 from pairs 43, 44, 49 and 50.
    ''' Those four pairs keep start and end side by side.
    ''' </summary>
    Public HorizontalLinePrimitive5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive43 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive43 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive44 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive44 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive49 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive49 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive50 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive50 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' HorizontalLinePrimitive12 sits between start point 50 and the lone end points 1 and 4. Those
    ''' two end points complete pairs whose start points were declared near the top of this group.
    ''' </summary>
    Public HorizontalLinePrimitive12 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' EndPointPrimitive1 completes the pair opened by StartPointPrimitive1. EndPointPrimitive4 on
    ''' the next line completes the pair for StartPointPrimitive4.
    ''' </summary>
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' From 6 to 18 the pairs are side by side and mostly in order. Pairs 11 and 14 are moved to
    ''' after 18, so the order reads 6, 7, 8, 9, 10, 12, 13, 15, 16, 17, 18, 11, 14.
    ''' </summary>
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Pair 32 ends this group of point fields. Pairs 19 to 31 and 33 are declared further down,
    ''' after the data band texts.
    ''' </summary>
    Public StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive32 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' HorizontalLinePrimitive10 and HorizontalLinePrimitive13 are the last components before
    ''' GroupHeader3. They do not follow on from HorizontalLinePrimitive12, which was declared a few
    ''' pairs earlier.
    ''' </summary>
    Public HorizontalLinePrimitive10 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive13 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' A group header band prints each time the value of its group condition changes from one data
    ''' row to the next, not once per row.
    ''' </summary>
    Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    ''' <summary>
    ''' Text133 fills the numbering gap left between Text132 and Text134. Those two are declared
    ''' much earlier, near ReportTitle1.
    ''' </summary>
    Public Text133 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text6 and Text133 are the only two StiText fields declared between GroupHeader3 and
    ''' GroupHeaderBand1.
    ''' </summary>
    Public Text6 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' This is a second group header band, with the same change-driven printing as GroupHeader3.
    ''' </summary>
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    ''' <summary>
    ''' Text22 and Text21 are declared in descending order. They are the only StiText fields between
    ''' GroupHeaderBand1 and Data1.
    ''' </summary>
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' A data band prints once for each row of its data source, so everything placed on it repeats
    ''' per row.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    ''' <summary>
    ''' Text170 opens the block declared after Data1. Its first names descend: 170, 169, 166, 158,
    ''' 157, 154, 153, 150, 149, 146, 145.
    ''' </summary>
    Public Text170 As Stimulsoft.Report.Components.StiText
    Public Text169 As Stimulsoft.Report.Components.StiText
    Public Text166 As Stimulsoft.Report.Components.StiText
    Public Text158 As Stimulsoft.Report.Components.StiText
    Public Text157 As Stimulsoft.Report.Components.StiText
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text153 As Stimulsoft.Report.Components.StiText
    Public Text150 As Stimulsoft.Report.Components.StiText
    Public Text149 As Stimulsoft.Report.Components.StiText
    Public Text146 As Stimulsoft.Report.Components.StiText
    Public Text145 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text42, Text136, Text43 and Text41 break the descending run above. Text42 and Text43 are not
    ''' next to each other, with Text136 between them.
    ''' </summary>
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text136 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text115 to Text130 form an unbroken rising run of 130 − 115 + 1 = 16 fields. It is one of
    ''' the few stretches where declaration order and numbering agree.
    ''' </summary>
    Public Text115 As Stimulsoft.Report.Components.StiText
    Public Text116 As Stimulsoft.Report.Components.StiText
    Public Text117 As Stimulsoft.Report.Components.StiText
    Public Text118 As Stimulsoft.Report.Components.StiText
    Public Text119 As Stimulsoft.Report.Components.StiText
    Public Text120 As Stimulsoft.Report.Components.StiText
    Public Text121 As Stimulsoft.Report.Components.StiText
    Public Text122 As Stimulsoft.Report.Components.StiText
    Public Text123 As Stimulsoft.Report.Components.StiText
    Public Text124 As Stimulsoft.Report.Components.StiText
    Public Text125 As Stimulsoft.Report.Components.StiText
    Public Text126 As Stimulsoft.Report.Components.StiText
    Public Text127 As Stimulsoft.Report.Components.StiText
    Public Text128 As Stimulsoft.Report.Components.StiText
    Public Text129 As Stimulsoft.Report.Components.StiText
    Public Text130 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text1 appears here, not near the start of the list. Text48 and Text50 follow it, and Text49
    ''' comes near the end of this block.
    ''' </summary>
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text147 to Text199 climb by four: (199 − 147) / 4 + 1 = 14 fields. Each is 147 + 4 × i, for
    ''' i from 0 to 13.
    ''' </summary>
    Public Text147 As Stimulsoft.Report.Components.StiText
    Public Text151 As Stimulsoft.Report.Components.StiText
    Public Text155 As Stimulsoft.Report.Components.StiText
    Public Text159 As Stimulsoft.Report.Components.StiText
    Public Text163 As Stimulsoft.Report.Components.StiText
    Public Text167 As Stimulsoft.Report.Components.StiText
    Public Text171 As Stimulsoft.Report.Components.StiText
    Public Text175 As Stimulsoft.Report.Components.StiText
    Public Text179 As Stimulsoft.Report.Components.StiText
    Public Text183 As Stimulsoft.Report.Components.StiText
    Public Text187 As Stimulsoft.Report.Components.StiText
    Public Text191 As Stimulsoft.Report.Components.StiText
    Public Text195 As Stimulsoft.Report.Components.StiText
    Public Text199 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text161 and Text162 start a run of paired neighbours: 161/162, 173/174, 177/178, 181/182,
    ''' 185/186, 189/190 and 193/194, with Text165 and Text197 each declared alone.
    ''' </summary>
    Public Text161 As Stimulsoft.Report.Components.StiText
    Public Text162 As Stimulsoft.Report.Components.StiText
    Public Text165 As Stimulsoft.Report.Components.StiText
    Public Text173 As Stimulsoft.Report.Components.StiText
    Public Text174 As Stimulsoft.Report.Components.StiText
    Public Text177 As Stimulsoft.Report.Components.StiText
    Public Text178 As Stimulsoft.Report.Components.StiText
    Public Text181 As Stimulsoft.Report.Components.StiText
    Public Text182 As Stimulsoft.Report.Components.StiText
    Public Text185 As Stimulsoft.Report.Components.StiText
    Public Text186 As Stimulsoft.Report.Components.StiText
    Public Text189 As Stimulsoft.Report.Components.StiText
    Public Text190 As Stimulsoft.Report.Components.StiText
    Public Text193 As Stimulsoft.Report.Components.StiText
    Public Text194 As Stimulsoft.Report.Components.StiText
    Public Text197 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text201 to Text230 together with Text200 make 31 fields numbered 200 to 230. The count is
    ''' 230 − 200 + 1 = 31, the same as S1 to S31, though the declaration order is 201, 202, 203,
    ''' 200, then 204 to 230.
    ''' </summary>
    Public Text201 As Stimulsoft.Report.Components.StiText
    Public Text202 As Stimulsoft.Report.Components.StiText
    Public Text203 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text200 sits out of order, after Text203. Anything that walks this block in order will meet
    ''' 200 fourth, not first.
    ''' </summary>
    Public Text200 As Stimulsoft.Report.Components.StiText
    Public Text204 As Stimulsoft.Report.Components.StiText
    Public Text205 As Stimulsoft.Report.Components.StiText
    Public Text206 As Stimulsoft.Report.Components.StiText
    Public Text207 As Stimulsoft.Report.Components.StiText
    Public Text208 As Stimulsoft.Report.Components.StiText
    Public Text209 As Stimulsoft.Report.Components.StiText
    Public Text210 As Stimulsoft.Report.Components.StiText
    Public Text211 As Stimulsoft.Report.Components.StiText
    Public Text212 As Stimulsoft.Report.Components.StiText
    Public Text213 As Stimulsoft.Report.Components.StiText
    Public Text214 As Stimulsoft.Report.Components.StiText
    Public Text215 As Stimulsoft.Report.Components.StiText
    Public Text216 As Stimulsoft.Report.Components.StiText
    Public Text217 As Stimulsoft.Report.Components.StiText
    Public Text218 As Stimulsoft.Report.Components.StiText
    Public Text219 As Stimulsoft.Report.Components.StiText
    Public Text220 As Stimulsoft.Report.Components.StiText
    Public Text221 As Stimulsoft.Report.Components.StiText
    Public Text222 As Stimulsoft.Report.Components.StiText
    Public Text223 As Stimulsoft.Report.Components.StiText
    Public Text224 As Stimulsoft.Report.Components.StiText
    Public Text225 As Stimulsoft.Report.Components.StiText
    Public Text226 As Stimulsoft.Report.Components.StiText
    Public Text227 As Stimulsoft.Report.Components.StiText
    Public Text228 As Stimulsoft.Report.Components.StiText
    Public Text229 As Stimulsoft.Report.Components.StiText
    Public Text230 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text84 and Text28 come after the run that ends at Text230 and before Text131. Neither fits
    ''' the step-of-four pattern that follows.
    ''' </summary>
    Public Text84 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text131 is followed by Text144 to Text196 in steps of four: (196 − 144) / 4 + 1 = 14 fields.
    ''' These fall between the members of the Text147 to Text199 run declared above.
    ''' </summary>
    Public Text131 As Stimulsoft.Report.Components.StiText
    Public Text144 As Stimulsoft.Report.Components.StiText
    Public Text148 As Stimulsoft.Report.Components.StiText
    Public Text152 As Stimulsoft.Report.Components.StiText
    Public Text156 As Stimulsoft.Report.Components.StiText
    Public Text160 As Stimulsoft.Report.Components.StiText
    Public Text164 As Stimulsoft.Report.Components.StiText
    Public Text168 As Stimulsoft.Report.Components.StiText
    Public Text172 As Stimulsoft.Report.Components.StiText
    Public Text176 As Stimulsoft.Report.Components.StiText
    Public Text180 As Stimulsoft.Report.Components.StiText
    Public Text184 As Stimulsoft.Report.Components.StiText
    Public Text188 As Stimulsoft.Report.Components.StiText
    Public Text192 As Stimulsoft.Report.Components.StiText
    Public Text196 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text17, Text20, Text25, Text29, Text37, Text49 and Text52 close the StiText fields of this
    ''' block. They are low numbers that do not match any step pattern.
    ''' </summary>
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Pairs 51 to 56 have start and end side by side and in order, 56 − 51 + 1 = 6 pairs.
    ''' </summary>
    Public StartPointPrimitive51 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive51 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive52 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive52 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive53 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive53 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive54 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive54 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive55 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive55 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive56 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive56 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Point numbering jumps from 56 to 68 and then to 91. Pairs 57 and 58 are declared a few lines
    ''' further down, after pair 99.
    ''' </summary>
    Public StartPointPrimitive68 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive68 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive91 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive91 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Pairs 99, 57 and 100 are declared in that order. The largest point number in the class, 100,
    ''' is therefore not the last point declared.
    ''' </summary>
    Public StartPointPrimitive99 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive99 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive57 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive57 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive100 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive100 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive9 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Pair 2 is declared here, far from pairs 1, 3 and 4 near the top of the point fields. Pair 58
    ''' follows it, separated from pair 57.
    ''' </summary>
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive58 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive58 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive11 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Pairs 19 to 31 run unbroken: 31 − 19 + 1 = 13 pairs, each start immediately followed by its
    ''' end.
    ''' </summary>
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive31 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive31 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Pairs 33, 34 and 38 come here. Pair 32 was declared earlier, after pair 14, and pair 35
    ''' before that, so numbers near 32 are split across three places.
    ''' </summary>
    Public StartPointPrimitive33 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive33 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive34 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive34 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive38 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive38 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Pairs 59 to 63 end the point fields. In all there are 67 start point fields: 1 to 63 plus
    ''' 68, 91, 99 and 100, that is 63 + 4 = 67, each with one end point of the same number.
    ''' </summary>
    Public StartPointPrimitive59 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive59 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive60 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive60 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive61 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive61 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive62 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive62 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive63 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive63 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' HorizontalLine2 lacks the Primitive part of its siblings' names. A search for
    ''' "HorizontalLinePrimitive" misses it, even though its type is the same
    ''' StiHorizontalLinePrimitive.
    ''' </summary>
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' HorizontalLinePrimitive1 is declared after HorizontalLinePrimitive2 to 13. The
    ''' lowest-numbered horizontal line is the last one declared outside the summary band.
    ''' </summary>
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' A report summary band prints once, after all data rows, so whatever it holds appears only at
    ''' the end of the rendered report.
    ''' </summary>
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    ''' <summary>
    ''' Text54 is the only StiText field declared between ReportSummary1 and the line and rectangle
    ''' primitives.
    ''' </summary>
    Public Text54 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' HorizontalLinePrimitive8 is the last horizontal line field declared. After it come only the
    ''' rectangle and vertical line fields, the watermark and the printer settings.
    ''' </summary>
    Public HorizontalLinePrimitive8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' StiRectanglePrimitive is also a cross-band primitive anchored by a start point and an end
    ''' point, like the vertical lines below.
    ''' </summary>
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    ''' <summary>
    ''' VerticalLine3 and VerticalLine4 lack the Primitive part, like HorizontalLine2. No
    ''' VerticalLine1 or VerticalLine2 is declared, and these two share their type with the
    ''' VerticalLinePrimitive fields.
    ''' </summary>
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' StiVerticalLinePrimitive is a cross-band primitive. It reaches from a start point component
    ''' to an end point component, which may sit in different bands, so its length follows where
    ''' those two points land at render time.
    ''' </summary>
    Public VerticalLinePrimitive29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' Counting VerticalLinePrimitive fields gives 64: every number from 1 to 60 plus 63, 86, 94
    ''' and 95. Add VerticalLine3, VerticalLine4 and Rectangle1 and the total of 67 matches the 67
    ''' start point fields.
    ''' </summary>
    Public VerticalLinePrimitive30 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive33 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive34 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive31 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive35 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive36 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive37 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' Numbers 40 to 43 are declared before 38 and 39. Vertical line numbers are no better a guide
    ''' to declaration order than the text or point numbers.
    ''' </summary>
    Public VerticalLinePrimitive40 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive41 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive42 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive43 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive38 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive39 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive44 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive45 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive46 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive47 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive48 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive49 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive50 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive51 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive63, 86 and 94 appear between 51 and 52. Numbers 61 and 62 and
    ''' everything from 64 to 85 are skipped in the numbering.
    ''' </summary>
    Public VerticalLinePrimitive63 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive86 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive94 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive52 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive95 is the highest vertical line number, yet it sits among the fifties
    ''' rather than at the end of the list.
    ''' </summary>
    Public VerticalLinePrimitive95 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive53 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive54 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' The declaration order here is 3, 1, 2, 4, 5, 7, 8, 10 to 13, then 6 and 9. Numbers 6 and 9
    ''' are placed after 13.
    ''' </summary>
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive14 to 28 run unbroken: 28 − 14 + 1 = 15 fields. Numbers 29 and 30 were
    ''' declared at the very start of the vertical line fields.
    ''' </summary>
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive22 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive24 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive27 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive28 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive32 is the only one from 29 to 51 not declared in the first stretch of
    ''' vertical lines. It appears here, just before 55 to 60.
    ''' </summary>
    Public VerticalLinePrimitive32 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive55 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive56 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive57 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive58 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive59 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive60 is the last vertical line declared but not the highest numbered. The
    ''' highest numbers, 63, 86, 94 and 95, all come earlier in the list.
    ''' </summary>
    Public VerticalLinePrimitive60 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' The watermark is declared apart from the page, so it is Nothing until assigned, like the
    ''' component fields above.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' Printer settings are kept in their own field, separate from the page and band components.
    ''' </summary>
    Public Lista_pontaj_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings


    'Begin DataSource Code
    Public vnz As vnzDataSource
    'End DataSource Code
End Class
