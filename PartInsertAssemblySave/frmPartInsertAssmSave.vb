' Windows form that, on a button click, finds an assembly session open in a running design
' application reached through COM automation, inserts an empty part into it, builds that part's
' geometry and saves the assembly. The Load handler fills the root object. btnInsert_Click walks
' the sessions and stores the new occurrence and its design session in fields. Only then does it
' call CreateFeatures, which reads those fields. Progress and errors are reported through
' lblStatus.
Imports System.Runtime.InteropServices
Imports ValreVo

Public Class frmPartInsertAssmSave
    ''' <summary>
    ''' hook and rootObj are set once on Load; the other fields are filled by btnInsert_Click, and
    ''' objSession doubles as its loop variable.
    ''' </summary>
    Dim hook As IAutomationHook
    Dim rootObj As IADRoot
    Dim objADOccurrence As IADOccurrence
    Dim DesignSession As IADDesignSession
    Dim objPartSession As IADPartSession
    Dim objSession As IADSession

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf frmPartInsertAssmSave_Load
    End Sub

    Private Sub frmPartInsertAssmSave_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Attaches to the running Renvonix Design; where none can be reached, rootObj stays
        ' Nothing and btnInsert_Click does nothing.
        On Error Resume Next
        hook = CreateObject("ValreVo.AutomationHook")
        rootObj = hook.Root
    End Sub

    Private Sub btnInsert_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInsert.Click
        ' Any failure jumps to Err_Handler, which shows the error in the status label and exits.
        On Error GoTo Err_Handler
        Dim Path As String
        Dim CreateNewAssembly As Boolean = True
        Dim objSessionAsmSess As IADAssemblySession
        Dim objADOccurrences As IADOccurrences
        Dim objADRootOccurrence As IADOccurrence
        Dim arTransform() As Double
        Dim objGeomFact As IADGeometryFactory
        Dim objADTrans As IADTransformation
        If rootObj Is Nothing Then Exit Sub
        If rootObj.Sessions Is Nothing Then Exit Sub
        ' An empty session list and a list with no assembly both end with the "Please open any
        ' Assembly" message; a non-assembly session sets that message and the loop moves on to the
        ' next session.
        If rootObj.Sessions.Count > 0 Then
            For Each objSession In rootObj.Sessions
                If objSession.SessionType = ADObjectSubType.ADOBJTYPE_ASSEMBLY_SUBTYPE And CreateNewAssembly = True Then
                    objSessionAsmSess = objSession
                    CreateNewAssembly = False
                    lblStatus.Text = "Inserting Part into the Assembly..."
                    objADRootOccurrence = objSessionAsmSess.RootOccurrence
                    objADOccurrences = objADRootOccurrence.Occurrences
                    objGeomFact = objSession.GeometryFactory
                    ' The sixteen values form a 4x4 identity matrix, with ones at indexes 0, 5, 10
                    ' and 15 and zeros elsewhere, so the part is placed at the assembly origin
                    ' with no rotation or offset.
                    ReDim arTransform(15)
                    arTransform(0) = 1
                    arTransform(1) = 0
                    arTransform(2) = 0
                    arTransform(3) = 0
                    arTransform(4) = 0
                    arTransform(5) = 1
                    arTransform(6) = 0
                    arTransform(7) = 0
                    arTransform(8) = 0
                    arTransform(9) = 0
                    arTransform(10) = 1
                    arTransform(11) = 0
                    arTransform(12) = 0
                    arTransform(13) = 0
                    arTransform(14) = 0
                    arTransform(15) = 1
                    objADTrans = objGeomFact.CreateTransform(arTransform)
                    ' The returned occurrence and its design session are kept in fields because
                    ' CreateFeatures reads them.
                    objADOccurrence = objADOccurrences.AddEmptyPart("BlockWithHole", False, objADTrans)
                    DesignSession = objADOccurrence.DesignSession
                    ' The same object is held through the part-session interface, which supplies
                    ' the Sketches and Features collections used by CreateFeatures.
                    objPartSession = DesignSession
                    CreateFeatures()
                    lblStatus.Text = "Part inserted successfully into " & objSession.Name
                    lblStatus.Text = "Saving assembly on C:\ Drive..."
                    Path = "C://"
                    ' The session is saved under its own current name in the given path.
                    objSession.SaveAs(Path, objSession.Name)
                    lblStatus.Text = "Assembly is saved successfully on C:\"
                    ' Disabling the button and leaving the sub means only the first assembly
                    ' session found is handled, and a second click can't insert another part.
                    btnInsert.Enabled = False
                    Exit Sub
                Else
                    lblStatus.Text = "Please open any Assembly"
                End If
            Next
        Else
            lblStatus.Text = "Please open any Assembly"
        End If
        Exit Sub
Err_Handler:
        lblStatus.Text = "Failed: " & Err.Description
        Err.Clear()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Must run after btnInsert_Click has set DesignSession and objPartSession. It sketches a
    ''' rectangle with corner values -10,-10 and 10,10 and a circle at the origin on the XY-Plane,
    ''' then extrudes the sketch as a blind boss of depth 5.
    ''' </summary>
    Private Sub CreateFeatures()
        Dim objDesignPlane As IADDesignPlane
        Dim ADSketch As IADSketch
        Dim objFigures As IADSketchFigures
        Dim objPartFeature As IADPartFeature
        Dim objPartFeatures As IADPartFeatures

        objDesignPlane = DesignSession.DesignPlanes.Item("XY-Plane")

        ADSketch = objPartSession.Sketches.AddSketch(Nothing, objDesignPlane, "Sketch1")
        objFigures = ADSketch.Figures

        ' The figure edits are bracketed by BeginChange and EndChange.
        ADSketch.BeginChange()
        ADSketch.Figures.AddRectangle(-10.0, -10.0, 10.0, 10.0)
        ADSketch.Figures.AddCircle(0.0, 0.0, 5)
        ADSketch.EndChange()
        ' The sketch is fetched again by its name before it is passed to the extrusion.
        ADSketch = objPartSession.Sketches.Item("Sketch1")

        objPartFeatures = objPartSession.Features
        objPartFeature = objPartFeatures.AddExtrudedBoss(ADSketch, 5.0, ADPartFeatureEndCondition.ADPartEndConditionBlind, Nothing, Nothing, 0.0, ADDirectionType.ADDirectionNone, Nothing, Nothing, False, 0.0, False, "BlockWithHoleFeature11", "", "")

    End Sub

    ''' <summary>
    ''' Drops the reference to the root object before closing; both branches close the form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        If rootObj Is Nothing Then
            Me.Close()
        Else
            rootObj = Nothing
            Me.Close()
        End If
    End Sub

End Class
