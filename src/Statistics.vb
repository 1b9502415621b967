<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Statistics
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    ''' <summary>
    ''' Has no initializer here, so it is Nothing until assigned. Any code that disposes it must
    ''' check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace this GroupBox, not just this form.
    ''' Replacing it through this field changes only the reference held here. A GroupBox already
    ''' placed in a container stays there until it is removed from that container's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents gbSystem As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The label families d, dr, dt, e, er, et, p, pr and pt each have suffixes 11 through 30,
    ''' giving twenty labels per family. Code that walks a family by suffix must cover that whole
    ''' range, or the labels outside it are never filled.
    ''' </summary>
    Friend WithEvents dr25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Together with dr25 above, this run declares only dr25 down to dr11, fifteen labels. dr30
    ''' through dr26 appear much later, just before GroupBox1.
    ''' </summary>
    Friend WithEvents dr24 As System.Windows.Forms.Label
    Friend WithEvents dr23 As System.Windows.Forms.Label
    Friend WithEvents dr22 As System.Windows.Forms.Label
    Friend WithEvents dr21 As System.Windows.Forms.Label
    Friend WithEvents dr20 As System.Windows.Forms.Label
    Friend WithEvents dr19 As System.Windows.Forms.Label
    Friend WithEvents dr18 As System.Windows.Forms.Label
    Friend WithEvents dr17 As System.Windows.Forms.Label
    Friend WithEvents dr16 As System.Windows.Forms.Label
    Friend WithEvents dr15 As System.Windows.Forms.Label
    Friend WithEvents dr14 As System.Windows.Forms.Label
    Friend WithEvents dr13 As System.Windows.Forms.Label
    Friend WithEvents dr12 As System.Windows.Forms.Label
    Friend WithEvents dr11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The d family starts here with d30 down to d24. d23 and d22 follow in swapped order, then d21
    ''' to d13, and d11 and d12 sit further down beside btnScan. Searching this block alone finds
    ''' only eighteen of the family's twenty labels.
    ''' </summary>
    Friend WithEvents d30 As System.Windows.Forms.Label
    Friend WithEvents d29 As System.Windows.Forms.Label
    Friend WithEvents d28 As System.Windows.Forms.Label
    Friend WithEvents d27 As System.Windows.Forms.Label
    Friend WithEvents d26 As System.Windows.Forms.Label
    Friend WithEvents d25 As System.Windows.Forms.Label
    Friend WithEvents d24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order within a family, such as d22 before d23, has no effect at runtime. Code
    ''' reaches these fields only by name.
    ''' </summary>
    Friend WithEvents d22 As System.Windows.Forms.Label
    Friend WithEvents d23 As System.Windows.Forms.Label
    Friend WithEvents d21 As System.Windows.Forms.Label
    Friend WithEvents d20 As System.Windows.Forms.Label
    Friend WithEvents d19 As System.Windows.Forms.Label
    Friend WithEvents d18 As System.Windows.Forms.Label
    Friend WithEvents d17 As System.Windows.Forms.Label
    Friend WithEvents d16 As System.Windows.Forms.Label
    Friend WithEvents d15 As System.Windows.Forms.Label
    Friend WithEvents d14 As System.Windows.Forms.Label
    Friend WithEvents d13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents so a handler can attach with Handles btnScan.Click. Assigning a
    ''' different Button to this field moves those handlers to the new instance and detaches them
    ''' from the old one.
    ''' </summary>
    Friend WithEvents btnScan As System.Windows.Forms.Button
    ''' <summary>
    ''' Label34 and Label35 carry none of the nine family prefixes, and their numbers fall outside
    ''' 11 to 30. A loop that builds names from a family prefix and a suffix in that range never
    ''' reaches them, so only code that names them directly can touch them.
    ''' </summary>
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' d11 and d12 complete the d family away from its other eighteen members. Removing either
    ''' leaves the family one short of the twenty that the suffix range calls for.
    ''' </summary>
    Friend WithEvents d11 As System.Windows.Forms.Label
    Friend WithEvents d12 As System.Windows.Forms.Label
    ''' <summary>
    ''' All twenty dt labels, dt30 down to dt11, are declared together in this one run.
    ''' </summary>
    Friend WithEvents dt30 As System.Windows.Forms.Label
    Friend WithEvents dt29 As System.Windows.Forms.Label
    Friend WithEvents dt28 As System.Windows.Forms.Label
    Friend WithEvents dt27 As System.Windows.Forms.Label
    Friend WithEvents dt26 As System.Windows.Forms.Label
    Friend WithEvents dt25 As System.Windows.Forms.Label
    Friend WithEvents dt24 As System.Windows.Forms.Label
    Friend WithEvents dt23 As System.Windows.Forms.Label
    Friend WithEvents dt22 As System.Windows.Forms.Label
    Friend WithEvents dt21 As System.Windows.Forms.Label
    Friend WithEvents dt20 As System.Windows.Forms.Label
    Friend WithEvents dt19 As System.Windows.Forms.Label
    Friend WithEvents dt18 As System.Windows.Forms.Label
    Friend WithEvents dt17 As System.Windows.Forms.Label
    Friend WithEvents dt16 As System.Windows.Forms.Label
    Friend WithEvents dt15 As System.Windows.Forms.Label
    Friend WithEvents dt14 As System.Windows.Forms.Label
    Friend WithEvents dt13 As System.Windows.Forms.Label
    Friend WithEvents dt12 As System.Windows.Forms.Label
    Friend WithEvents dt11 As System.Windows.Forms.Label
    ''' <summary>
    ''' dr30 down to dr26 finish the dr family begun near the top. With dr25 to dr11 they make its
    ''' twenty labels.
    ''' </summary>
    Friend WithEvents dr30 As System.Windows.Forms.Label
    Friend WithEvents dr29 As System.Windows.Forms.Label
    Friend WithEvents dr28 As System.Windows.Forms.Label
    Friend WithEvents dr27 As System.Windows.Forms.Label
    Friend WithEvents dr26 As System.Windows.Forms.Label
    ''' <summary>
    ''' This part of the class declares three GroupBox fields: gbSystem, GroupBox1 and GroupBox2.
    ''' Which labels each box contains depends on where the controls are placed, not on the order of
    ''' these declarations.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The et family is declared in one unbroken run of twenty, et30 down to et11.
    ''' </summary>
    Friend WithEvents et30 As System.Windows.Forms.Label
    Friend WithEvents et29 As System.Windows.Forms.Label
    Friend WithEvents et28 As System.Windows.Forms.Label
    Friend WithEvents et27 As System.Windows.Forms.Label
    Friend WithEvents et26 As System.Windows.Forms.Label
    Friend WithEvents et25 As System.Windows.Forms.Label
    Friend WithEvents et24 As System.Windows.Forms.Label
    Friend WithEvents et23 As System.Windows.Forms.Label
    Friend WithEvents et22 As System.Windows.Forms.Label
    Friend WithEvents et21 As System.Windows.Forms.Label
    Friend WithEvents et20 As System.Windows.Forms.Label
    Friend WithEvents et19 As System.Windows.Forms.Label
    Friend WithEvents et18 As System.Windows.Forms.Label
    Friend WithEvents et17 As System.Windows.Forms.Label
    Friend WithEvents et16 As System.Windows.Forms.Label
    Friend WithEvents et15 As System.Windows.Forms.Label
    Friend WithEvents et14 As System.Windows.Forms.Label
    Friend WithEvents et13 As System.Windows.Forms.Label
    Friend WithEvents et12 As System.Windows.Forms.Label
    Friend WithEvents et11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The er family likewise sits in one run of twenty, er30 down to er11.
    ''' </summary>
    Friend WithEvents er30 As System.Windows.Forms.Label
    Friend WithEvents er29 As System.Windows.Forms.Label
    Friend WithEvents er28 As System.Windows.Forms.Label
    Friend WithEvents er27 As System.Windows.Forms.Label
    Friend WithEvents er26 As System.Windows.Forms.Label
    Friend WithEvents er25 As System.Windows.Forms.Label
    Friend WithEvents er24 As System.Windows.Forms.Label
    Friend WithEvents er23 As System.Windows.Forms.Label
    Friend WithEvents er22 As System.Windows.Forms.Label
    Friend WithEvents er21 As System.Windows.Forms.Label
    Friend WithEvents er20 As System.Windows.Forms.Label
    Friend WithEvents er19 As System.Windows.Forms.Label
    Friend WithEvents er18 As System.Windows.Forms.Label
    Friend WithEvents er17 As System.Windows.Forms.Label
    Friend WithEvents er16 As System.Windows.Forms.Label
    Friend WithEvents er15 As System.Windows.Forms.Label
    Friend WithEvents er14 As System.Windows.Forms.Label
    Friend WithEvents er13 As System.Windows.Forms.Label
    Friend WithEvents er12 As System.Windows.Forms.Label
    Friend WithEvents er11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The e family splits the same way as d: e30 to e24, then e22 ahead of e23, then e21 to e13,
    ''' with e11 and e12 placed after Label61 and Label62.
    ''' </summary>
    Friend WithEvents e30 As System.Windows.Forms.Label
    Friend WithEvents e29 As System.Windows.Forms.Label
    Friend WithEvents e28 As System.Windows.Forms.Label
    Friend WithEvents e27 As System.Windows.Forms.Label
    Friend WithEvents e26 As System.Windows.Forms.Label
    Friend WithEvents e25 As System.Windows.Forms.Label
    Friend WithEvents e24 As System.Windows.Forms.Label
    Friend WithEvents e22 As System.Windows.Forms.Label
    Friend WithEvents e23 As System.Windows.Forms.Label
    Friend WithEvents e21 As System.Windows.Forms.Label
    Friend WithEvents e20 As System.Windows.Forms.Label
    Friend WithEvents e19 As System.Windows.Forms.Label
    Friend WithEvents e18 As System.Windows.Forms.Label
    Friend WithEvents e17 As System.Windows.Forms.Label
    Friend WithEvents e16 As System.Windows.Forms.Label
    Friend WithEvents e15 As System.Windows.Forms.Label
    Friend WithEvents e14 As System.Windows.Forms.Label
    Friend WithEvents e13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label61 and Label62, like Label34 and Label35, match no family prefix and no suffix from 11
    ''' to 30, so no family walk touches them.
    ''' </summary>
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' e11 and e12 close the e family. The runs of seven, two and nine above, plus these two, give
    ''' its twenty labels.
    ''' </summary>
    Friend WithEvents e11 As System.Windows.Forms.Label
    Friend WithEvents e12 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox held in a WithEvents field delivers its events to Handles-clause handlers only
    ''' while this field refers to it. Setting the field to Nothing detaches all of them.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' pt30 down to pt11 form a single run of twenty labels.
    ''' </summary>
    Friend WithEvents pt30 As System.Windows.Forms.Label
    Friend WithEvents pt29 As System.Windows.Forms.Label
    Friend WithEvents pt28 As System.Windows.Forms.Label
    Friend WithEvents pt27 As System.Windows.Forms.Label
    Friend WithEvents pt26 As System.Windows.Forms.Label
    Friend WithEvents pt25 As System.Windows.Forms.Label
    Friend WithEvents pt24 As System.Windows.Forms.Label
    Friend WithEvents pt23 As System.Windows.Forms.Label
    Friend WithEvents pt22 As System.Windows.Forms.Label
    Friend WithEvents pt21 As System.Windows.Forms.Label
    Friend WithEvents pt20 As System.Windows.Forms.Label
    Friend WithEvents pt19 As System.Windows.Forms.Label
    Friend WithEvents pt18 As System.Windows.Forms.Label
    Friend WithEvents pt17 As System.Windows.Forms.Label
    Friend WithEvents pt16 As System.Windows.Forms.Label
    Friend WithEvents pt15 As System.Windows.Forms.Label
    Friend WithEvents pt14 As System.Windows.Forms.Label
    Friend WithEvents pt13 As System.Windows.Forms.Label
    Friend WithEvents pt12 As System.Windows.Forms.Label
    Friend WithEvents pt11 As System.Windows.Forms.Label
    ''' <summary>
    ''' pr30 down to pr11 also form a single run of twenty.
    ''' </summary>
    Friend WithEvents pr30 As System.Windows.Forms.Label
    Friend WithEvents pr29 As System.Windows.Forms.Label
    Friend WithEvents pr28 As System.Windows.Forms.Label
    Friend WithEvents pr27 As System.Windows.Forms.Label
    Friend WithEvents pr26 As System.Windows.Forms.Label
    Friend WithEvents pr25 As System.Windows.Forms.Label
    Friend WithEvents pr24 As System.Windows.Forms.Label
    Friend WithEvents pr23 As System.Windows.Forms.Label
    Friend WithEvents pr22 As System.Windows.Forms.Label
    Friend WithEvents pr21 As System.Windows.Forms.Label
    Friend WithEvents pr20 As System.Windows.Forms.Label
    Friend WithEvents pr19 As System.Windows.Forms.Label
    Friend WithEvents pr18 As System.Windows.Forms.Label
    Friend WithEvents pr17 As System.Windows.Forms.Label
    Friend WithEvents pr16 As System.Windows.Forms.Label
    Friend WithEvents pr15 As System.Windows.Forms.Label
    Friend WithEvents pr14 As System.Windows.Forms.Label
    Friend WithEvents pr13 As System.Windows.Forms.Label
    Friend WithEvents pr12 As System.Windows.Forms.Label
    Friend WithEvents pr11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The p family repeats the d and e layout: p30 to p24, p22 ahead of p23, p21 to p13, and then
    ''' p11 and p12 after Label123 and Label124.
    ''' </summary>
    Friend WithEvents p30 As System.Windows.Forms.Label
    Friend WithEvents p29 As System.Windows.Forms.Label
    Friend WithEvents p28 As System.Windows.Forms.Label
    Friend WithEvents p27 As System.Windows.Forms.Label
    Friend WithEvents p26 As System.Windows.Forms.Label
    Friend WithEvents p25 As System.Windows.Forms.Label
    Friend WithEvents p24 As System.Windows.Forms.Label
    Friend WithEvents p22 As System.Windows.Forms.Label
    Friend WithEvents p23 As System.Windows.Forms.Label
    Friend WithEvents p21 As System.Windows.Forms.Label
    Friend WithEvents p20 As System.Windows.Forms.Label
    Friend WithEvents p19 As System.Windows.Forms.Label
    Friend WithEvents p18 As System.Windows.Forms.Label
    Friend WithEvents p17 As System.Windows.Forms.Label
    Friend WithEvents p16 As System.Windows.Forms.Label
    Friend WithEvents p15 As System.Windows.Forms.Label
    Friend WithEvents p14 As System.Windows.Forms.Label
    Friend WithEvents p13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label123 and Label124 sit inside the p block but belong to no family. Their numbers are far
    ''' above 30, so a suffix walk skips them.
    ''' </summary>
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    ''' <summary>
    ''' p11 and p12 are the last labels declared. Counting every block, the nine families hold 9 ×
    ''' 20 = 180 labels, alongside six numbered Label fields and three group boxes.
    ''' </summary>
    Friend WithEvents p11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Suppose one of the nine Label arrays below holds a family in suffix order from index 0. It
    ''' then needs indexes 0 to 19, which is ReDim with an upper bound of 19, and suffix n lands at
    ''' index n − 11: p11 at 0, p20 at 9 and p30 at 19. An upper bound of 18 would leave no slot for
    ''' the suffix-30 label.
    ''' </summary>
    Friend WithEvents p12 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each name on this line is an array of Label, because the single As Label applies to the
    ''' whole list. None is given bounds, so each stays Nothing until an array is assigned or ReDim
    ''' runs. Indexing one before that throws NullReferenceException.
    ''' </summary>
    Dim DataReceive(), DataTransmit(), ErrorReceive(), ErrorTransmit(), PercentReceive(), PercentTransmit(), DataTitle(), ErrorTitle(), PercentTitle() As Label
End Class
