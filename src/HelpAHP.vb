''' <summary>
''' Shows a help viewer with four pages: an introduction to the Analytic Hierarchy Process, a worked
''' theory example, a step-by-step manual and a GIS use case. Each page handler first calls
''' InitializeForm to empty the shared paragraph array and text buffer and to hide the controls that
''' routine lists. The handler then reveals its own labels and images, fills paragraph slots from 1
''' upward, and joins all 30 slots into one body label. Slots a page does not set stay empty and add
''' nothing to the joined text. The three fields are shared by every page, so the reset must run
''' before each page is built.
''' </summary>
Public Class HelpAHP

    ''' <summary>
    ''' Loop counter shared by InitializeForm and the page handlers; each handler calls
    ''' InitializeForm before starting its own loop, so the two loops never overlap.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Buffer the page text is appended into; it keeps growing across page switches unless
    ''' InitializeForm empties it.
    ''' </summary>
    Dim temp As String
    ''' <summary>
    ''' Paragraph slots; indexes 1 to 30 are used and slot 0 is never read. A page needing more than
    ''' 30 paragraphs must raise this bound and every 1 To 30 loop together, since writing t(31)
    ''' would throw.
    ''' </summary>
    Dim t(30) As String

    ''' <summary>
    ''' Without this reset, switching from the theory page (24 slots) to the GIS page (8 slots)
    ''' would append theory slots 9 to 24 after the GIS text, and temp would still begin with the
    ''' earlier page.
    ''' </summary>
    Sub InitializeForm()
        ' Clears every slot the join loops read, so a shorter page never inherits a longer page's
        ' leftover paragraphs.
        For i = 1 To 30
            t(i) = ""
        Next
        temp = ""
        lbl11.Visible = False : lbl12.Visible = False
        lbl21.Visible = False : lbl22.Visible = False
        lbl31.Visible = False : lbl32.Visible = False : lbl33.Visible = False : lbl34.Visible = False : lbl35.Visible = False : lbl36.Visible = False : lbl37.Visible = False
        lbl41.Visible = False : lbl42.Visible = False
        PictureBox31.Visible = False : PictureBox32.Visible = False : PictureBox33.Visible = False : PictureBox34.Visible = False : PictureBox35.Visible = False
        PictureBox41.Visible = False : PictureBox42.Visible = False : PictureBox43.Visible = False
        GroupBox31.Visible = False : GroupBox41.Visible = False
    End Sub


    ''' <summary>
    ''' Introduction page: sets slots 1 to 5 and puts the joined text into lbl12.
    ''' </summary>
    Private Sub lblMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMenu1.Click
        InitializeForm()
        lbl11.Visible = True : lbl12.Visible = True
        lbl11.Text = "AHP - Analytic Hierarchy Process"
        t(1) = "The Analytic hierarchy process (AHP) was developed by Thomas L. Saaty in the seventies as a way to rank different criteria used in an analysis." & vbCrLf & vbCrLf
        t(2) = "Initially developed for continguency planning, the method can be used on decision making problems in almost any type of subject." & vbCrLf & vbCrLf
        t(3) = "In its simplest form it will give answers on which criteria are the most important and their relative weights between them. However, when adding the AHP to geographical information technologies, by using geographical information systems (GIS), not only multiple criteria can be handled, but also the best - or worst - geographical places can be determined." & vbCrLf & vbCrLf
        t(4) = "With AHP, the sometimes tedious work of correctly determining the relative weights of the criteria suddenly becomes much more fun!" & vbCrLf & vbCrLf
        ' The four leading line breaks leave blank space between the body and the reading
        ' reference.
        t(5) = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "(Further reading in e.g. Saaty, T.L., 1990, The Analytic Hierarchy Process: Planning, Priority Setting, Resource Allocation. 2nd Edition, RWS Publication, Pittsburgh)" & vbCrLf
        ' Joins all 30 slots in order; slots 6 to 30 are empty after the reset, so the result is
        ' just paragraphs 1 to 5.
        For i = 1 To 30
            temp = temp & t(i)
        Next
        ' The extra line break leaves a blank line after the last paragraph.
        lbl12.Text = temp & vbCrLf
    End Sub


    ''' <summary>
    ''' Theory page: walks a three-criteria example through the six AHP steps in slots 1 to 24, the
    ''' most slots any page uses. The figures are literal strings, not computed, so changing the
    ''' example matrix means recomputing and retyping every dependent line by hand.
    ''' </summary>
    Private Sub lblMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMenu2.Click
        InitializeForm()
        lbl21.Visible = True : lbl22.Visible = True
        lbl21.Text = "AHP Theory"
        t(1) = "The analytic hierarchy process involves six steps" & vbCrLf & vbCrLf
        t(2) = "1. Constructing a pairwise matrix" & vbCrLf
        t(3) = "All criteria are compared one-to-one with the other criteria. E.g. if something is considered twice as important as something else, a weight of 2 is given in the matrix for that relation. See the example with three features below. Here the 2nd feature is 2 times more important than the 1st feature, the 3rd feature is 5 times more important than the 1st feature, and the 3rd feature is 2 times more important than the 2nd feature." & vbCrLf
        ' The matrix is reciprocal: row 1 column 2 is 0.50 because row 2 column 1 is 2.00, and the
        ' diagonal is all 1.
        t(4) = "1.00    0.50    0.20" & vbCrLf
        t(5) = "2.00    1.00    0.50" & vbCrLf
        t(6) = "5.00    2.00    1.00" & vbCrLf & vbCrLf
        t(7) = "2. Normalizing matrix weights" & vbCrLf
        t(8) = "Each weight is divided by the sum of all weights in each matrix column." & vbCrLf
        ' Column sums of the matrix above: 1+2+5 = 8.00, 0.5+1+2 = 3.50, 0.2+0.5+1 = 1.70. Each
        ' normalized entry below is its matrix entry divided by its column sum, e.g. 1/8 = 0.1250
        ' and 0.5/3.5 = 0.1429.
        t(9) = "The sum of the columns in the matrix above are {8.00    3.50    1.70} which gives the normalized matrix:" & vbCrLf
        t(10) = "0.1250    0.1429    0.1176" & vbCrLf
        t(11) = "0.2500    0.2857    0.2941" & vbCrLf
        t(12) = "0.6250    0.5714    0.5882" & vbCrLf & vbCrLf
        t(13) = "3. Deriving a priority vector, i.e. the resulting relative weights" & vbCrLf
        t(14) = "The average of each row of normalized weights gives a priority vector." & vbCrLf
        ' Row averages of the normalized matrix, e.g. (0.1250+0.1429+0.1176)/3 = 0.1285; the three
        ' weights sum to 1.0000.
        t(15) = "0.1285" & vbCrLf & "0.2766" & vbCrLf & "0.5949" & vbCrLf & vbCrLf
        t(16) = "4. Calculating maximum eigen value vector" & vbCrLf
        t(17) = "The product of the pairwise matrix (step 1) and the priority vector (step 3)." & vbCrLf
        ' First row traced: 1.00*0.1285 + 0.50*0.2766 + 0.20*0.5949 = 0.1285 + 0.1383 + 0.1190 =
        ' 0.3858.
        t(18) = "1.00    0.50    0.20           0.1285            0.3858" & vbCrLf & "2.00    1.00    0.50     *     0.2766     =     0.8311" & vbCrLf & "5.00    2.00    1.00           0.5949            1.7906" & vbCrLf & vbCrLf
        t(19) = "5. Calculating the consistency index" & vbCrLf
        t(20) = "The sum of the values in the maximum eigen value vector is subtracted by the number of criteria and divided by the number of criteria minus 1." & vbCrLf
        ' The three products sum to 3.0075, so (3.0075 - 3) / 2 = 0.00375, shown as 0.0037.
        t(21) = "((0.3858+0.8311+1.7906) - 3) / (3 - 1) = 0.0037" & vbCrLf & vbCrLf
        t(22) = "6. Calculating the consistency ratio" & vbCrLf
        t(23) = "Dividing the consistency index with a random index vector. A consistency check is made to see if the ratio is smaller than 0.1." & vbCrLf
        ' 0.58 is the third random-index entry, matching the three criteria; 0.0037 / 0.58 =
        ' 0.0064, below the 0.1 limit named in the previous paragraph.
        t(24) = "The Random Index Vector = {0, 0, 0.58, 0.9, 1.12, 1.24, 1.32, 1.41, 1.45, 1.49} for the first ten values." & vbCrLf & "The consistency ratio then becomes 0.0037 / 0.58 = 0.0064" & vbCrLf & vbCrLf
        ' Slots 25 to 30 are empty, so only the 24 theory paragraphs are joined.
        For i = 1 To 30
            temp = temp & t(i)
        Next
        lbl22.Text = temp & vbCrLf
    End Sub

    ''' <summary>
    ''' Manual page: shows seven labels, five pictures and a group box, and writes slots 1 to 13
    ''' into lbl32.
    ''' </summary>
    Private Sub lblMenu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMenu3.Click
        InitializeForm()
        lbl31.Visible = True : lbl32.Visible = True : lbl33.Visible = True : lbl34.Visible = True : lbl35.Visible = True : lbl36.Visible = True : lbl37.Visible = True
        PictureBox31.Visible = True : PictureBox32.Visible = True : PictureBox33.Visible = True : PictureBox34.Visible = True : PictureBox35.Visible = True
        GroupBox31.Visible = True
        lbl31.Text = "AHP - Step by Step"
        t(1) = "This is a short manual for the AHP program. By following it, relative weights for all criteria as well as a consistency check are given. Before entering the weights for different criteria, all decisional aspects of your project should be considered." & vbCrLf & vbCrLf
        t(2) = "1. How many criteria are relevant for the decisional purposes in the specific project? This AHP program can handle 10 different criteria. Usually up to about 6-7 different criteria are considered relevant. If you have more than 10, the least important ones will receive relative weights that are of such low importance that there may be other, more important criteria, that actually are not covered in the analysis." & vbCrLf & vbCrLf
        t(3) = "2. Enter the names of the criteria in the feature boxes (Fig. 1)." & vbCrLf & vbCrLf
        ' Describes input handling elsewhere in the program; this handler only sets label text and
        ' performs none of that checking itself.
        t(4) = "3. Enter the pairwise weights. In this example Feature B is twice as important as Feature A, Feature C is twice as important as Feature B and hence Feature C is four times more important as Feature A (Fig. 2). Note that the weight box empties if something else than numerical values is entered. If comma is used as decimal symbol, it is automatically replaced with a dot." & vbCrLf & vbCrLf
        t(5) = "4. In the menu, click 'Analysis > Calculate Weights' or the 'Calculate relative weights and consistency ratio' button." & vbCrLf & vbCrLf
        t(6) = "5. Resulting relative weights are given in both feature and rank order (Fig. 3-4)." & vbCrLf & vbCrLf
        t(7) = "6. The Consistency ratio and a message if it is OK is given (Fig. 5)." & vbCrLf & vbCrLf
        t(8) = vbCrLf & "Examples of errors" & vbCrLf
        ' The 0.8235 ratio is literal text; nothing in this class computes it.
        t(9) = "1. Inconsistency: The pairwise weights must be consistent. For example, if Feature B is twice as important than Feature A and Feature C is twice as important as Feature B, then Feature A cannot be twice as important as Feature C. This example will result in a Consistency ratio of 0.8235 and an error message that the ratio is too high." & vbCrLf
        t(10) = "2. Negative values: A warning will appear if negative numbers are entered." & vbCrLf
        t(11) = "3. Empty weight boxes: A warning will appear if empty weight boxes are present." & vbCrLf & vbCrLf
        t(12) = vbCrLf & "Tips" & vbCrLf
        t(13) = "If you work with many criteria and you have problems with the consistency ratio, removing the name of a feature will leave out the weights for that feature. Now try to get a low consistency ratio for the features located above the one you removed. When the feature name is reinserted, the old weights automaticaly appear." & vbCrLf
        ' Slots 14 to 30 stay empty after the reset and add nothing.
        For i = 1 To 30
            temp = temp & t(i)
        Next
        lbl32.Text = temp & vbCrLf
    End Sub

    ''' <summary>
    ''' GIS page: reveals its labels, three pictures and a group box, and writes slots 1 to 8 into
    ''' lbl42.
    ''' </summary>
    Private Sub lblMenu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMenu4.Click
        InitializeForm()
        lbl41.Visible = True : lbl42.Visible = True : lbl43.Visible = True : lbl44.Visible = True : lbl45.Visible = True
        PictureBox41.Visible = True : PictureBox42.Visible = True : PictureBox43.Visible = True
        GroupBox41.Visible = True
        lbl41.Text = "AHP in MCA - A GIS Example"
        t(1) = "This example describes the use of AHP in a multicriteria analysis for finding the best place to build an ecological village. In a multicriteria analysis, two basic kinds of criteria are used: constraints and factors. Constraints are restraint criteria while factors are opportunity criteria." & vbCrLf & vbCrLf
        t(2) = "Constraint criteria take the form of boolean maps, which are made up of ones (1) and zeroes (0). Where zero (0) values are found on the map, building of ecological village is impossible. This is the constraint. The values of one (1) represent areas where the constraint does not apply, and where it is possible to build an ecological village. This is important to remember!" & vbCrLf & vbCrLf
        t(3) = "In this example several constraint maps are used, viz. Slope, Aspect, Soil, Radon (risk), Green (Space), Water (lake, river, etc), and Land(use). By multiplying these maps, which contains only zeroes and ones, with each other in a GIS, a final constraint map is constructed (Fig. 1). In Fig. 1, white areas represents areas possible to build on and black areas represent areas impossible to build on." & vbCrLf & vbCrLf
        ' The product stays 1 only where every constraint map is 1; a single 0 in any map makes
        ' that cell 0.
        t(4) = "Example: ConstraintMap = Slope * Aspect * Soil * Radon * Green * Water * Land" & vbCrLf & vbCrLf
        t(5) = "Factor maps represent the different criteria with values in a certain interval. The higher the value, the better it is for the placement of the village. The factor maps are usually represented using a score from 1 to 255, but other intervals are also used. For one Feature, the value of 1 may mean that it is very far to water and for another feature, the value of 1 may mean that the soil is not suitable for building on. Correspondingly, a value of 255 means that the places are very suitable. All factor maps should have their values distributed between 1 and 255 so it is certain that a value of 1 means 'bad' irrespectively of feature type, and that 255 means 'very suitable' irrespectively of feature type. This makes all features comparable." & vbCrLf & vbCrLf
        t(6) = "In this example several factor maps are used, viz. Nature, Energy, Food, Water, Waste and Sewage and Service and Jobs. By first multiplying every map with its corresponding weight from the AHP analysis and then adding everything together, in a GIS, a final factor map is constructed (Fig. 2). In Fig. 2, the whiter the areas, the better they are suited to build on." & vbCrLf & vbCrLf
        ' A weighted sum; when the AHP weights sum to 1, as on the theory page, each result stays
        ' within the 1 to 255 range of the inputs.
        t(7) = "Example: FactorMap = (Nature * WeightNature) + (Energy * WeightEnergy) + (Food * WeightFood) + (Water * WeightWater) + (Waste * WeightWaste) + (Service * WeightService)" & vbCrLf & vbCrLf
        t(8) = "The final multicriteria map is produced by multiplying the Constraint map with the Factor Map. The best place for building the village is the place with the highest value, i.e. the whitest pixel in Fig. 3." & vbCrLf
        ' Slots 9 to 30 are empty after the reset, so only the eight paragraphs are joined.
        For i = 1 To 30
            temp = temp & t(i)
        Next
        ' Same trailing line break as the other pages, leaving a blank line after the last
        ' paragraph.
        lbl42.Text = temp & vbCrLf
    End Sub

End Class
