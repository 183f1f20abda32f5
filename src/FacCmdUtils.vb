' The FaceCmds command takes a selection of 3D faces and a processing option, then applies that
' option inside one transaction on the active drawing. The last option chosen is stored in the
' registry and offered as the default next time. Most options read or change the selected faces
' through SupExtFace helpers: outlining their union, setting winding, flattening or shifting,
' sampling elevations, drawing normals, offsetting, snapping vertices, reporting statistics or
' subdividing. The Edges sub-options are the exception and act on every 3DFACE in the drawing.
' Whatever an option did is committed once, at the end.
Imports Bricscad.ApplicationServices
Imports Teigha.DatabaseServices
Imports Bricscad.EditorInput
Imports Teigha.Geometry
Imports rtnPoint = System.Collections.Generic.List(Of Teigha.Geometry.point3d)

Public Module FacCmdUtils

    ''' <summary>
    ''' Registers the routine as the FaceCmds command.
    ''' </summary>
    <Teigha.Runtime.CommandMethod("FaceCmds")>
    Public Sub FaceCmds()

        Call SupExtEditor.SetCommandHelp(SupExtEditor.ActEdt, "")
        SupExtEditor.ActEdt.WriteMessage(vbLf & "DS> Select 3dFaces ...")

        ' The filter keeps only entities whose DXF type name is 3DFACE, so every id in the
        ' selection can be opened as a Face below.
        Dim SlcFlt(0) As TypedValue
        SlcFlt.SetValue(New TypedValue(DxfCode.Start, "3DFACE"), 0)
        Dim Fltr As New SelectionFilter(SlcFlt)
        Dim Pmt As PromptSelectionResult = SupExtEditor.ActEdt.GetSelection(Fltr)
        ' Any status other than OK, such as a cancel or an empty pick, ends the command before a
        ' transaction is started.
        If Not Pmt.Status = PromptStatus.OK Then Exit Sub

        ' Capital letters in each keyword set its shortcut. Edges and Elevation both start with E,
        ' so Edges uses G; Stats takes S, so Subdivide uses V.
        Dim KwdOpt As New PromptKeywordOptions(vbCrLf & "DS> Option:")
        KwdOpt.Keywords.Add("Boundaries")
        KwdOpt.Keywords.Add("Direction")
        KwdOpt.Keywords.Add("edGes")
        KwdOpt.Keywords.Add("Elevation")
        KwdOpt.Keywords.Add("Location")
        KwdOpt.Keywords.Add("Normals")
        KwdOpt.Keywords.Add("Offsets")
        KwdOpt.Keywords.Add("Point")
        KwdOpt.Keywords.Add("Stats")
        KwdOpt.Keywords.Add("subdiVide")
        ' The default comes from ToolPac/ObjFacCmd/PrcOpt, or is Stats when nothing is stored yet.
        KwdOpt.Keywords.Default = SupExtRegistry.RegGetValue("ToolPac", "ObjFacCmd", "PrcOpt", "Stats")
        Dim PrcOpt As PromptResult = SupExtEditor.ActEdt.GetKeywords(KwdOpt)
        If Not PrcOpt.Status = PromptStatus.OK Then Exit Sub
        ' The answer is saved only after a successful prompt, so a cancel keeps the previous
        ' default.
        SupExtRegistry.RegPutValue("ToolPac", "ObjFacCmd", "PrcOpt", PrcOpt.StringResult)

        Dim IdFace As ObjectId
        ' The selected ids are captured once here, and every option except Edges loops over this
        ' collection.
        Dim Iddc As New ObjectIdCollection(Pmt.Value.GetObjectIds)
        With Bricscad.ApplicationServices.Application.DocumentManager.MdiActiveDocument
            Dim Dbs As Database = .Database
            Using Tx As Transaction = Dbs.TransactionManager.StartTransaction
                Dim Btb As BlockTable = Dbs.BlockTableId.GetObject(OpenMode.ForWrite)
                ' Model space is opened for write because several options append new entities to
                ' it.
                Dim Btr As BlockTableRecord = Tx.GetObject(Btb(BlockTableRecord.ModelSpace), OpenMode.ForWrite)

                ' Upper-casing makes matching independent of keyword capitals, e.g. "edGes"
                ' becomes "EDGES".
                Select Case PrcOpt.StringResult.ToUpper
                    Case "BOUNDARIES"
                        ' Start time for the elapsed-seconds report printed after the outlines are
                        ' built.
                        Dim Str As Date = Now
                        Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Dissolving Faces, Forming Polylines ... ", False)
                        Call SupGenSystem.DoEvents()

                        Dim Lnk As New DBObjectCollection
                        For Each IdFace In Iddc
                            Dim ThrDFc As Face = IdFace.GetObject(OpenMode.ForRead)
                            ' Each face becomes a closed 2D polyline through its distinct
                            ' vertices, so Z is dropped and the outline lies in the XY plane.
                            Dim R3Lst As rtnPoint = SupExtFace.UniquePoints(ThrDFc)

                            Dim Plin As New Polyline(R3Lst.Count)
                            For ptr As Integer = 0 To R3Lst.Count - 1
                                Call Plin.AddVertexAt(ptr, SupExtPoint3d.To2D(R3Lst(ptr)), 0, 0, 0)
                            Next

                            Plin.Closed = True
                            ' Zero-area polylines, such as those from collinear or fully
                            ' degenerate faces, are left out so they never reach region creation.
                            ' Polylines that are kept are not added to the database; they are
                            ' disposed after the regions are made.
                            If Plin.Area > 0 Then Call Lnk.Add(Plin)
                        Next

                        ' Where no face covers any area there is no region, and nothing to outline.
                        If Lnk.Count > 0 Then
                            ' One region is made per closed polyline. The first one collects the
                            ' union, and each other region is united into it and then disposed.
                            Dim Rcol As DBObjectCollection = Region.CreateFromCurves(Lnk)
                            Using Rgn As Region = Rcol(0)
                                For ptr As Integer = 1 To Rcol.Count - 1
                                    Call Rgn.BooleanOperation(BooleanOperationType.BoolUnite, Rcol(ptr))
                                    Rcol(ptr).Dispose()
                                Next

                                ' The boundary of the merged region is turned into polylines. For
                                ' example, two triangles sharing an edge unite into one four-sided
                                ' region and give one outline.
                                Dim Pcol As DBObjectCollection = SupExtRegion.ToPolylines(Rgn)
                                For Each Plin As DBObject In Pcol
                                    ' The outlines go into the space returned by
                                    ' SupExtEditor.ActSpc and are registered with Tx so they
                                    ' persist on commit.
                                    Call SupExtEditor.ActSpc.AppendEntity(Plin)
                                    Call Tx.AddNewlyCreatedDBObject(Plin, True)
                                Next
                            End Using
                        End If

                        For Each Plin As DBObject In Lnk
                            Call Plin.Dispose()
                        Next

                        ' The elapsed time is printed with four decimals, e.g. "1.2500 Seconds".
                        Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Dissolving Faces, Forming Polylines ... " & Now.Subtract(Str).TotalSeconds.ToString("0.0000 Seconds"), True)
                        Call SupGenSystem.DoEvents()

                    Case "DIRECTION"
                        Dim DirKwd As New PromptKeywordOptions(vbCrLf & "DS> Set Direction ")
                        DirKwd.Keywords.Add("clockWise")
                        DirKwd.Keywords.Add("Counterclockwise")
                        DirKwd.Keywords.Default = "Counterclockwise"
                        Dim DirRst As PromptResult = SupExtEditor.ActEdt.GetKeywords(DirKwd)
                        If DirRst.Status = PromptStatus.OK Then

                            ' GetKeywords returns the keyword as declared, so the exact-case
                            ' comparison with "clockWise" decides the target winding.
                            Dim CwRr As Boolean = DirRst.StringResult = "clockWise"
                            For Each IdFace In Iddc
                                Dim Fac As Face = IdFace.GetObject(OpenMode.ForRead)
                                ' Only faces whose winding differs from the target are upgraded to
                                ' write and reversed; faces that already match are not modified.
                                If Not SupExtFace.IsClockwise(Fac) = CwRr Then
                                    Call Fac.UpgradeOpen()
                                    Call SupExtFace.Reverse(Fac)
                                End If
                            Next
                        End If

                    Case "EDGES"
                        Dim EgKwd As New PromptKeywordOptions(vbCrLf & "DS> SubOption:")
                        EgKwd.Keywords.Add("Display")
                        EgKwd.Keywords.Add("oN")
                        EgKwd.Keywords.Add("Off")
                        EgKwd.Keywords.Default = "Display"
                        Dim EgRst As PromptResult = SupExtEditor.ActEdt.GetKeywords(EgKwd)
                        If EgRst.Status = PromptStatus.OK Then

                            Select Case EgRst.StringResult.ToUpper
                                ' Display draws temporary vectors in color 7 along the four edges
                                ' 0-1, 1-2, 2-3 and 3-0. It covers every 3DFACE found by
                                ' SelectAll, not only the selection, and adds nothing to the
                                ' database.
                                Case "DISPLAY"
                                    Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Displaying All Faces ... ", False)

                                    Dim SlcFc(0) As TypedValue
                                    SlcFc.SetValue(New TypedValue(DxfCode.Start, "3DFACE"), 0)
                                    Dim SupPmdps As PromptSelectionResult = SupExtEditor.ActEdt.SelectAll(New SelectionFilter(SlcFc))
                                    If SupPmdps.Status = PromptStatus.OK Then
                                        For Each IdFe As ObjectId In SupPmdps.Value.GetObjectIds
                                            Dim Fae As Face = Tx.GetObject(IdFe, OpenMode.ForRead)
                                            Call SupExtEditor.ActEdt.DrawVector(Fae.GetVertexAt(0), Fae.GetVertexAt(1), 7, False)
                                            Call SupExtEditor.ActEdt.DrawVector(Fae.GetVertexAt(1), Fae.GetVertexAt(2), 7, False)
                                            Call SupExtEditor.ActEdt.DrawVector(Fae.GetVertexAt(2), Fae.GetVertexAt(3), 7, False)
                                            Call SupExtEditor.ActEdt.DrawVector(Fae.GetVertexAt(3), Fae.GetVertexAt(0), 7, False)
                                        Next
                                    End If
                                    Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Displaying All Faces ... Done.", True)

                                ' Every 3DFACE in the drawing, not just the selection, gets all
                                ' four edge indices 0 to 3 made visible.
                                Case "ON"
                                    Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Turning On All Face Edges ... ", False)
                                    Dim SlcFc(0) As TypedValue
                                    SlcFc.SetValue(New TypedValue(DxfCode.Start, "3DFACE"), 0)
                                    Dim SupPmdps As PromptSelectionResult = SupExtEditor.ActEdt.SelectAll(New SelectionFilter(SlcFc))
                                    If SupPmdps.Status = PromptStatus.OK Then
                                        For Each IdFe As ObjectId In SupPmdps.Value.GetObjectIds
                                            Dim Fae As Face = Tx.GetObject(IdFe, OpenMode.ForWrite)
                                            For ptr As Short = 0 To 3
                                                Call Fae.MakeEdgeVisibleAt(ptr)
                                            Next
                                        Next
                                    End If
                                    Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Turning On All Face Edges ... Done.", True)

                                ' Every 3DFACE in the drawing gets all four edges hidden.
                                Case "OFF"
                                    Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Turning Off All Face Edges ... ", False)
                                    Dim SlcFc(0) As TypedValue
                                    SlcFc.SetValue(New TypedValue(DxfCode.Start, "3DFACE"), 0)
                                    Dim SupPmdps As PromptSelectionResult = SupExtEditor.ActEdt.SelectAll(New SelectionFilter(SlcFc))
                                    If SupPmdps.Status = PromptStatus.OK Then
                                        For Each IdFe As ObjectId In SupPmdps.Value.GetObjectIds
                                            Dim Fae As Face = Tx.GetObject(IdFe, OpenMode.ForWrite)
                                            For ptr As Short = 0 To 3
                                                Call Fae.MakeEdgeInvisibleAt(ptr)
                                            Next
                                        Next
                                    End If
                                    Call SupExtEditor.EchoString(SupExtEditor.ActEdt, "DS> Turning Off All Face Edges ... Done.", True)

                            End Select
                        End If

                    Case "ELEVATION"
                        Dim ElvKwd As New PromptKeywordOptions(vbCrLf & "DS> SubOption:")
                        ElvKwd.Keywords.Add("Flatten")
                        ElvKwd.Keywords.Add("Elevate")
                        ElvKwd.Keywords.Default = "Flatten"
                        Dim ElvRst As PromptResult = SupExtEditor.ActEdt.GetKeywords(ElvKwd)
                        If ElvRst.Status = PromptStatus.OK Then

                            ' The same number prompt serves both sub-options. For Flatten it is
                            ' the target elevation, and for Elevate it is the amount added to Z.
                            Dim Prmpt As String = ""
                            If ElvRst.StringResult = "Flatten" Then
                                Prmpt = "DS> Flatten Elevation:"
                            Else
                                Prmpt = "DS> Vertical Difference:"
                            End If
                            Dim ElvOpt As New PromptDoubleOptions(vbCrLf & Prmpt)
                            ElvOpt.DefaultValue = 0
                            Dim ElvPmt As PromptDoubleResult = SupExtEditor.ActEdt.GetDouble(ElvOpt)
                            If ElvPmt.Status = PromptStatus.OK Then

                                If ElvRst.StringResult = "Flatten" Then
                                    For Each IdFace In Iddc
                                        Dim Fac As Face = IdFace.GetObject(OpenMode.ForWrite)
                                        ' The entered value is passed to Flatten as the elevation
                                        ' each face is brought to.
                                        Call SupExtFace.Flatten(Fac, ElvPmt.Value)
                                    Next

                                Else
                                    ' A zero shift is skipped. Otherwise each face moves by
                                    ' (0,0,d), e.g. d = 2.5 raises every vertex Z by 2.5.
                                    If Not ElvPmt.Value = 0 Then
                                        Dim DifVtr As New Vector3d(0, 0, ElvPmt.Value)
                                        For Each IdFace In Iddc
                                            Dim Fac As Face = IdFace.GetObject(OpenMode.ForWrite)
                                            Fac.TransformBy(Matrix3d.Displacement(DifVtr))
                                        Next
                                    End If
                                End If
                            End If
                        End If

                    Case "LOCATION"
                        Dim Rst As Boolean = False
                        ' Points are picked repeatedly until the prompt returns anything other
                        ' than OK, such as Enter or Escape, which leaves the loop.
                        While Not Rst = True
                            Dim PntOpt As New PromptPointOptions(vbLf & "DS> Pick Point:")
                            Dim PntPmt As PromptPointResult = SupExtEditor.ActEdt.GetPoint(PntOpt)
                            If Not PntPmt.Status = PromptStatus.OK Then
                                Rst = True
                                Exit While
                            End If

                            For Each IdFace In Iddc
                                Dim Fac As Face = IdFace.GetObject(OpenMode.ForWrite)
                                Dim R3Lst As rtnPoint = SupExtFace.UniquePoints(Fac)
                                ' Only the first face whose distinct vertices enclose the pick is
                                ' used. Exit For stops the search there, even if no elevation was
                                ' found.
                                If SupExtPoint3d.Encloses(R3Lst, PntPmt.Value) Then
                                    Dim Trin As New Triangle(R3Lst)
                                    ' The triangle built from the face's points is indexed by the
                                    ' picked point to give an elevation. Double.MinValue means no
                                    ' value, and then no point is added.
                                    Dim Elev As Double = Trin(PntPmt.Value)
                                    If Elev > Double.MinValue Then
                                        ' The new point keeps the picked X and Y and takes the
                                        ' elevation from the face.
                                        Call SupExtBlockRec.AddPoint(Btr, New Point3d(PntPmt.Value.X, PntPmt.Value.Y, Elev))
                                    End If
                                    Exit For
                                End If
                            Next
                        End While

                    Case "NORMALS"
                        Dim VtrOpt As New PromptDoubleOptions(vbCrLf & "DS> Vector Scale:")
                        VtrOpt.DefaultValue = 1
                        Dim VtrPmt As PromptDoubleResult = SupExtEditor.ActEdt.GetDouble(VtrOpt)
                        If VtrPmt.Status = PromptStatus.OK Then

                            For Each IdFace In Iddc
                                Dim Fac As Face = IdFace.GetObject(OpenMode.ForRead)
                                ' Only faces that IsTriangle accepts get a normal line; other
                                ' faces are skipped.
                                If SupExtFace.IsTriangle(Fac) Then
                                    Using Lne As New Line
                                        Call Lne.SetDatabaseDefaults()

                                        Dim Nml As Vector3d = SupExtFace.Normal(Fac)
                                        ' The line runs from the face centroid along the scaled
                                        ' normal. If Normal gives (0,0,1) and the scale is 2, it
                                        ' ends 2 units above the centroid.
                                        Nml = Nml.MultiplyBy(VtrPmt.Value)
                                        Lne.StartPoint = SupExtFace.Centroid(Fac)
                                        Lne.EndPoint = Lne.StartPoint.Add(Nml)
                                        Call Btr.AppendEntity(Lne)
                                        Call Tx.AddNewlyCreatedDBObject(Lne, True)
                                    End Using
                                End If
                            Next
                        End If

                    Case "OFFSETS"
                        Dim VtrOpt As New PromptDoubleOptions(vbCrLf & "DS> Offset Distance:")
                        VtrOpt.DefaultValue = 1
                        Dim VtrPmt As PromptDoubleResult = SupExtEditor.ActEdt.GetDouble(VtrOpt)
                        If VtrPmt.Status = PromptStatus.OK Then

                            For Each IdFace In Iddc
                                Dim Fac As Face = IdFace.GetObject(OpenMode.ForRead)
                                If SupExtFace.IsTriangle(Fac) Then
                                    ' A clone of each triangular face is moved along its scaled
                                    ' normal; the original face is not changed. A negative
                                    ' distance moves the copy the other way.
                                    Using CpFac As Face = CType(Fac.Clone, Face)
                                        ' The copy is placed on the current layer with color index
                                        ' 256, which is ByLayer.
                                        CpFac.LayerId = SupExtDatabase.ActDbs.Clayer
                                        CpFac.ColorIndex = 256

                                        Dim Nml As Vector3d = SupExtFace.Normal(Fac)
                                        Nml = Nml.MultiplyBy(VtrPmt.Value)
                                        CpFac.TransformBy(Matrix3d.Displacement(Nml))
                                        Call Btr.AppendEntity(CpFac)
                                        Call Tx.AddNewlyCreatedDBObject(CpFac, True)
                                    End Using
                                End If
                            Next
                        End If

                    Case "POINT"
                        Dim PntOpt As New PromptPointOptions(vbLf & "DS> New Point:")
                        Dim PntPmt As PromptPointResult = SupExtEditor.ActEdt.GetPoint(PntOpt)
                        If PntPmt.Status = PromptStatus.OK Then

                            ' GetRadius measures from the picked point and must return a positive
                            ' value, otherwise nothing is changed.
                            Dim Rad As Double = SupExtEditor.GetRadius(SupExtEditor.ActEdt, PntPmt.Value)
                            If Rad > 0 Then

                                For Each IdFace In Iddc
                                    Dim Fac As Face = IdFace.GetObject(OpenMode.ForWrite)
                                    For Idx As Integer = 0 To 3
                                        Dim R3Pt As Point3d = Fac.GetVertexAt(Idx)
                                        ' Every vertex within Rad of the picked point is moved
                                        ' onto it. For a pick at (10,10,0) with radius 1, a vertex
                                        ' at (10.5,10,0) snaps and one at (12,10,0) stays.
                                        If SupGenMath.Distance(R3Pt, PntPmt.Value, False) <= Rad Then Fac.SetVertexAt(Idx, PntPmt.Value)
                                    Next
                                Next
                            End If
                        End If

                    Case "STATS"
                        Dim TriLst As New List(Of Triangle)
                        For Each IdFace In Iddc
                            Dim Fac As Face = IdFace.GetObject(OpenMode.ForRead)
                            Dim Allpt As rtnPoint = SupExtFace.Points(Fac)
                            Dim Uniq As rtnPoint = SupExtFace.UniquePoints(Fac)
                            ' A face with three distinct points gives one triangle. Any other face
                            ' is split along the 0-2 diagonal into (0,1,2) and (0,2,3), so a quad
                            ' counts as two triangles.
                            If Uniq.Count = 3 Then
                                TriLst.Add(New Triangle(Uniq))
                            Else
                                TriLst.Add(New Triangle(Allpt(0), Allpt(1), Allpt(2)))
                                TriLst.Add(New Triangle(Allpt(0), Allpt(2), Allpt(3)))
                            End If
                        Next

                        ' Statistics turns the triangle list into name/value pairs, which are
                        ' loaded into a throwaway grid and shown through PromptOutput.
                        Dim Dic As Dictionary(Of String, String) = TriangleList.Statistics(TriLst)

                        Using Grd As New Windows.Forms.DataGridView
                            Call SupExtDataGrid.FillFromDictionary(Grd, Dic)
                            Call SupExtDataGrid.PromptOutput(Grd)
                        End Using

                    Case "SUBDIVIDE"
                        Dim NumOpt As New PromptIntegerOptions(vbCrLf & "DS> Number of Divisions:")
                        ' With zero and negatives refused, the division count is at least 1; the
                        ' default is 10.
                        NumOpt.AllowZero = False
                        NumOpt.AllowNegative = False
                        NumOpt.DefaultValue = 10
                        Dim NumPmt As PromptIntegerResult = SupExtEditor.ActEdt.GetInteger(NumOpt)
                        If NumPmt.Status = PromptStatus.OK Then

                            For Each IdFace In Iddc
                                Dim Fac As Face = IdFace.GetObject(OpenMode.ForRead)
                                ' SubDivide returns new faces. They take database defaults and are
                                ' added to model space next to the original, which stays as it
                                ' was.
                                Dim FaceColl As List(Of Face) = SupExtFace.SubDivide(Fac, NumPmt.Value)
                                For Each SubFace As Face In FaceColl
                                    Call SubFace.SetDatabaseDefaults()
                                    Call Btr.AppendEntity(SubFace)
                                    Call Tx.AddNewlyCreatedDBObject(SubFace, True)
                                Next
                            Next
                        End If

                End Select

                ' The single commit saves whatever the chosen option created or changed. When a
                ' sub-prompt was cancelled, nothing was changed and the commit has no effect.
                Call Tx.Commit()
            End Using
        End With
    End Sub


End Module
