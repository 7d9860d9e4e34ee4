Imports System.Math
Imports VB = Microsoft.VisualBasic

''' <summary>
''' Draws a staggered cell cycle timeline and a cell cross-section, both scaled from SBRVar at 20
''' pixels per metre or per hour.
''' </summary>
Public Class frmCycle

    'Customised display (TIME SEQUENCE)
    Private CTD As Integer   'Cycle time in device coordinate
    Private ACTIVE As Integer  'Active time in dev. coord.
    Private MIX As Integer    'Mix time in dev. coord.
    Private AERATE As Integer    'Aerate time in dev. coord.
    Private SDECANT As Integer   'Setlle +Decant time in dev. c.
    Private X0 As Integer    'Start point in device coord.
    Private Y0 As Integer
    Private BAR As Integer   'Graph bar height in device coordinate
    Private objCycle As Graphics

    'Customised display (CELL SECTION)
    Private X1 As Integer
    Private X2 As Integer
    Private Y1 As Integer
    Private Y2 As Integer
    Private Y3 As Integer
    Private Y4 As Integer
    Private Y5 As Integer
    Private objSection As Graphics


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        frmHome.Show()

    End Sub

    Private Sub frmCycle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    
    ''' <summary>
    ''' Both diagrams are recomputed from SBRVar on every paint, so changed design values show on
    ''' the next repaint.
    ''' </summary>
    Private Sub frmCycle_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        'Create time cycle graphic. All figure in metres but presuming
        'full scale metre is an inch screen
        'Define screen coordinate (x0,y0)
        'Screen coord. start from top left corner, X right +ve, y down +ve
        CTD = SBRVar.CT * 20               'Scale display 1=m to 20 pixel
        ' KFactor is the active share of the cycle. For example, CT 4h gives CTD 80 px, and
        ' KFactor 0.75 gives ACTIVE 60 px.
        ACTIVE = SBRVar.KFactor * CTD
        ' This is the non-aerated share of the sludge age, so SAge must not be zero. For example,
        ' 60 px with SAge 20 and ASage 15 gives MIX 15 px.
        MIX = ACTIVE * (SBRVar.SAge - SBRVar.ASage) / SBRVar.SAge
        ' Aerate and settle/decant are found by subtraction, so the three bars always fill CTD
        ' exactly despite Integer rounding.
        AERATE = ACTIVE - MIX
        SDECANT = CTD - ACTIVE

        ' X0 and Y0 must be reset here because the cell loop moves them on each paint.
        X0 = 20 '1 m in from edge
        Y0 = 20 '1 m down from top
        BAR = 15   'Height of graph bar 15 pixel

        'Instantiate a graphic object
        objCycle = CreateGraphics()

        'Draw the total time line. Note the format to avoid
        'Numbers causing screen overlap
        Dim MCheck As Double      'Mix time
        Dim ACheck As Double      'Aerate time
        Dim DCheck As Double      'Decant + settle time
        Dim strTotal As String
        Dim strMix As String
        Dim strAerate As String
        Dim strDecant As String
        Dim I As Integer
        objCycle.DrawLine(Pens.Black, X0, Y0 - 5, X0 + CTD, Y0 - 5)
        objCycle.DrawLine(Pens.Black, X0, Y0 - 3, X0, Y0 - 7)
        objCycle.DrawLine(Pens.Black, X0 + CTD, Y0 - 3, X0 + CTD, Y0 - 7)
        ' Slanted ticks mark the two ends of the total cycle line.
        objCycle.DrawLine(Pens.Black, X0 - 2, Y0 - 3, X0 + 2, Y0 - 7)
        objCycle.DrawLine(Pens.Black, X0 + CTD - 2, Y0 - 3, X0 + CTD + 2, Y0 - 7)
        strTotal = FormatNumber(SBRVar.CT, 1) & "h"
        objCycle.DrawString(strTotal, Me.Font, Brushes.Black, X0 + CTD / 2 - 10, Y0 - 18)

        'Draw the phases and cells
        For I = 1 To SBRVar.CellNum

            'Draw the frame
            objCycle.DrawRectangle(Pens.Black, X0 - 1, Y0 - 1, CTD + 2, BAR + 2)

            'Draw the active line
            objCycle.DrawLine(Pens.Black, X0 + ACTIVE, Y0 - 1, X0 + ACTIVE, Y0 + BAR + 1)

            ' Red is mix, green is aerate and blue is settle/decant, matching the legend.
            objCycle.FillRectangle(Brushes.Red, X0, Y0, MIX, BAR)
            objCycle.FillRectangle(Brushes.Green, X0 + MIX, Y0, AERATE, BAR)
            objCycle.FillRectangle(Brushes.Blue, X0 + ACTIVE, Y0, SDECANT, BAR)

            'Offset the point for next row
            X0 = X0 + CTD / SBRVar.CellNum
            Y0 = Y0 + BAR


        Next I

        'Add the colour legend and text. Legend refreshed when paint
        objCycle.FillRectangle(Brushes.Red, 200, 10, 10, 10)
        objCycle.FillRectangle(Brushes.Green, 200, 20, 10, 10)
        objCycle.FillRectangle(Brushes.Blue, 200, 30, 10, 10)
        ' Phase hours are recomputed in Double from SBRVar so the legend is free of pixel
        ' rounding.
        MCheck = SBRVar.KFactor * SBRVar.CT * (SBRVar.SAge - SBRVar.ASage) / SBRVar.SAge
        ACheck = SBRVar.KFactor * SBRVar.CT - MCheck
        DCheck = SBRVar.CT * (1 - SBRVar.KFactor)
        strMix = "Mix " & FormatNumber(MCheck, 2) & "h"
        strAerate = "Aerate " & FormatNumber(ACheck, 2) & "h"
        strDecant = "Settle/decant " & FormatNumber(DCheck, 2) & "h"
        objCycle.DrawString(strMix, Me.Font, Brushes.Black, 212, 10)
        objCycle.DrawString(strAerate, Me.Font, Brushes.Black, 212, 20)
        objCycle.DrawString(strDecant, Me.Font, Brushes.Black, 212, 30)

        'Add the SBR general cycle graphic title
        objCycle.DrawString("TIME CYCLE SEQUENCE", Me.Font, Brushes.Black, 20, 70)

        'Destroy the graphic object
        objCycle.Dispose()


        'PART 2 = SBR CELL SECTION GRAPHIC.
        'Instantiate a graphic object
        objSection = CreateGraphics()

        'Define screen coordinate (x0,y0) as top left corner,
        'plus X right, Y down
        X1 = 22        'About 1 metre in
        X2 = 200       'Total length
        ' Y1 is the HWL, fixed on screen; the floor drops with Depth. For example, Depth 5 and
        ' LDMin 2 give Y2 215, Y4 175 and Y3 187.
        Y1 = 115       '5.75 metres down
        Y2 = Y1 + SBRVar.Depth * 20     'Cell depth measured
        Y4 = Y2 - SBRVar.LDMin * 20     'LWL
        Y3 = Y4 + (0.6 * 20)       'Sludeg sump = 600mm

        'Draw the horizontal lines
        objSection.DrawLine(Pens.Black, X1, Y1 - 10, X1, Y2)
        objSection.DrawLine(Pens.Black, X1, Y2, X2, Y2)
        objSection.DrawLine(Pens.Black, X2, Y2, X2, Y1 - 10)

        'Draw the LWL, SSL and HWL measured  actual 
        objSection.DrawLine(Pens.Black, X1, Y4, X2, Y4)
        objSection.DrawLine(Pens.Black, X1, Y3, X2, Y3)
        objSection.DrawLine(Pens.Black, X1, Y1, X2, Y1)
        ' This is a dimension line with a slash tick at each level.
        objSection.DrawLine(Pens.Black, X2 + 10, Y1, X2 + 10, Y2)
        objSection.DrawLine(Pens.Black, X2 + 8, Y1 + 2, X2 + 12, Y1 - 2)
        objSection.DrawLine(Pens.Black, X2 + 5, Y1, X2 + 15, Y1)
        objSection.DrawLine(Pens.Black, X2 + 8, Y3 + 2, X2 + 12, Y3 - 2)
        objSection.DrawLine(Pens.Black, X2 + 5, Y3, X2 + 15, Y3)
        objSection.DrawLine(Pens.Black, X2 + 8, Y2 + 2, X2 + 12, Y2 - 2)
        objSection.DrawLine(Pens.Black, X2 + 5, Y2, X2 + 15, Y2)
        objSection.DrawLine(Pens.Black, X2 + 8, Y4 + 2, X2 + 12, Y4 - 2)
        objSection.DrawLine(Pens.Black, X2 + 5, Y4, X2 + 15, Y4)

        'Add the depth measurements
        Using objFormat As New StringFormat()
            Dim CD, LD, BD As String
            ' For example, Depth 5, LDMin 2 and SIS 600 give CD 3000, LD 600 and BD 1400.
            CD = Int((SBRVar.Depth - SBRVar.LDMin) * 1000)     'mm above LWL
            LD = Int(SBRVar.SIS)                               'mm SSL to LWL
            BD = Int((SBRVar.LDMin * 1000) - SBRVar.SIS)       'mm pit below SSL
            objFormat.FormatFlags = StringFormatFlags.DirectionVertical
            ' Vertical text is placed about midway between the levels it measures.
            objSection.DrawString(CD, Me.Font, Brushes.Black, X2 + 15, Y1 / 2 + Y4 / 2 - 12, objFormat)
            objSection.DrawString(LD, Me.Font, Brushes.Black, X2 + 15, Y4 - 1, objFormat)
            objSection.DrawString(BD, Me.Font, Brushes.Black, X2 + 15, Y2 / 2 + Y3 / 2 - 12, objFormat)
        End Using


        'Add the cell plan area text and SBR cell section heading
        Dim strPlanA As String
        strPlanA = FormatNumber(SBRVar.CellPlanA, 1) & "m^2"
        strPlanA = "Cell plan area " & strPlanA
        objSection.DrawString("SBR CELL SECTION", Me.Font, Brushes.Black, X1 + 10, Y2 + 5)
        objSection.DrawString(strPlanA, Me.Font, Brushes.Black, X1, Y1 + 5)

        'Colour fill sump and underpit and main cell
        objSection.FillRectangle(Brushes.Aqua, X1 + 1, Y4 + 1, X2 - X1 - 2, 10)
        objSection.FillRectangle(Brushes.Chocolate, X1 + 1, Y3 + 1, X2 - X1 - 2, Y2 - Y3 - 2)

        'Add the labels0
        objSection.DrawString("HWL", Me.Font, Brushes.Black, X1 / 2 + X2 / 2 + 50, Y1 - 0.5 * 20)
        objSection.DrawString("LWL", Me.Font, Brushes.Black, X1 / 2 + X2 / 2 + 50, Y4 - 0.5 * 20)
        objSection.DrawString("SSL", Me.Font, Brushes.Black, X1 / 2 + X2 / 2 + 50, Y3 - 0.5 * 20)

        'Destroy the graphic object
        objSection.Dispose()

    End Sub

End Class
