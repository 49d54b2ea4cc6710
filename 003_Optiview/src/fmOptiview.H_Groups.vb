' Groups rectangular pieces in two passes, for each X in the supplied order and each of its keys.
' H_Groups_In_Key_X chains consecutive pieces that abut along x and share width and height into
' horizontal groups. H_Groups_In_Key_X_Size gives each such group a bounding box.
' VH_Groups_In_Key_X then uses those boxes to chain horizontal groups that sit directly below one
' another with the same left edge and size. The functions must run in that order with the same X
' and key collections, since each indexes its inputs by the same X and Key strings.
Option Explicit On
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports DevComponents.DotNetBar
Imports FensaRia
Imports RegistryUtils
Imports CodeUtils
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Math
Imports ScaleUtils
Imports Microsoft.Reporting.WinForms.ReportDataSource
Imports Microsoft.Reporting.WinForms.ReportParameter
Imports Microsoft.Reporting.WinForms.LocalReport


Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a Collection keyed by X, each holding a Collection keyed by Key whose value lists
    ''' groups in piece order; every group holds at least one piece, and an empty piece list yields
    ''' an empty group list.
    ''' </summary>
    Private Function H_Groups_In_Key_X(ByVal X_Collection As Collection, ByVal Keys_In_X_Collection As Collection, ByVal Sorted_Pieces_In_Key_X_Collection As Collection)

        Dim Hor_Pairs_Of_Pieces_In_Key_X_Collection As New Collection
        Dim Dimension As Integer = 0
        For Each X As String In X_Collection
            If Keys_In_X_Collection.Contains(X) Then
                For Each Key As String In Keys_In_X_Collection(X)
                    ' Every Key listed under X must exist in the sorted pieces, or Collection.Item
                    ' throws ArgumentException.
                    Dim Horizontal_Pieces_In_Key As Collection = Sorted_Pieces_In_Key_X_Collection.Item(X).Item(Key)
                    Dim Horizontal_Counter As Integer = 1
                    Dim Hor_1_Counter As Integer = 2
                    Dim Groups As New Collection
                    ' Single pass over the sorted pieces: Horizontal_Counter is the last piece
                    ' added or the piece that opens the next group, and Hor_1_Counter is always
                    ' the piece after it.
                    Do While Horizontal_Counter <= Horizontal_Pieces_In_Key.Count
                        Dim Current_Group As New Collection
                        Dim Same_Y As Boolean = False
                        Current_Group.Add(Horizontal_Pieces_In_Key.Item(Horizontal_Counter))
                        Do While Hor_1_Counter <= Horizontal_Pieces_In_Key.Count And Same_Y = False
                            ' The next piece joins when its Tx equals the current piece's Bx and
                            ' its width and height match. Example: (Tx,Bx) of (0,100), (100,200),
                            ' (250,350) at equal heights gives [p1,p2] then [p3], because 250
                            ' differs from 200. Ty values are not compared.
                            If (Horizontal_Pieces_In_Key.Item(Horizontal_Counter).getBx = Horizontal_Pieces_In_Key.Item(Hor_1_Counter).getTx) And ((Horizontal_Pieces_In_Key.Item(Horizontal_Counter).getBx - Horizontal_Pieces_In_Key.Item(Horizontal_Counter).getTx) = (Horizontal_Pieces_In_Key.Item(Hor_1_Counter).getBx - Horizontal_Pieces_In_Key.Item(Hor_1_Counter).getTx)) And (Horizontal_Pieces_In_Key.Item(Horizontal_Counter).getBy - Horizontal_Pieces_In_Key.Item(Horizontal_Counter).getTy = Horizontal_Pieces_In_Key.Item(Hor_1_Counter).getBy - Horizontal_Pieces_In_Key.Item(Hor_1_Counter).getTy) Then
                                Current_Group.Add(Horizontal_Pieces_In_Key.Item(Hor_1_Counter))
                            Else
                                Groups.Add(Current_Group)
                                Same_Y = True
                            End If
                            ' Advancing even after a break leaves Horizontal_Counter on the piece
                            ' that failed, so the outer loop opens the next group with it.
                            Horizontal_Counter = Hor_1_Counter
                            Hor_1_Counter = Hor_1_Counter + 1
                        Loop
                        ' Closes a group that ran to the end of the list without a break,
                        ' including a lone piece. The increment pushes Horizontal_Counter past
                        ' Count so the outer loop ends.
                        If Horizontal_Counter = Horizontal_Pieces_In_Key.Count And Same_Y = False Then
                            Groups.Add(Current_Group)
                            Horizontal_Counter = Horizontal_Counter + 1
                        End If
                    Loop
                    ' The first key seen for an X creates the inner Collection. A key repeated
                    ' under one X would make Add throw for the duplicate key.
                    If Not (Hor_Pairs_Of_Pieces_In_Key_X_Collection.Contains(X)) Then
                        Dim Key_Group_Collection As New Collection
                        Key_Group_Collection.Add(Groups, Key)
                        Hor_Pairs_Of_Pieces_In_Key_X_Collection.Add(Key_Group_Collection, X)
                    Else
                        Hor_Pairs_Of_Pieces_In_Key_X_Collection(X).Add(Groups, Key)
                    End If
                Next
            End If
        Next
        Return Hor_Pairs_Of_Pieces_In_Key_X_Collection

    End Function
    ''' <summary>
    ''' Gives each horizontal group its outer bounds, using the smallest Tx and Ty and the largest
    ''' Bx and By among its pieces, stored under the keys "TX", "BX", "TY" and "BY". Example: pieces
    ''' (0,100,0,50) and (100,200,0,50) give TX 0, BX 200, TY 0, BY 50.
    ''' </summary>
    Private Function H_Groups_In_Key_X_Size(ByVal X_Collection As Collection, ByVal Keys_In_X_Collection As Collection, ByVal H_Groups_In_Key_X_Collection As Collection)

        Dim Hor_Group_3D_Size As New Collection
        Dim Dimension As Integer = 0
        For Each X As String In X_Collection
            If Keys_In_X_Collection.Contains(X) Then
                For Each Key As String In Keys_In_X_Collection(X)
                    Dim List_of_H_Groups As Collection = H_Groups_In_Key_X_Collection(X).Item(Key)
                    For Each Group As Collection In List_of_H_Groups
                        ' Starting values for the minimum and maximum searches. A coordinate of
                        ' 65500 or more never lowers TX or TY.
                        Dim TX As Integer = 65500
                        Dim BX As Integer = 0
                        Dim TY As Integer = 65500
                        Dim BY As Integer = 0
                        Dim Temp_Coll As New Collection
                        For i As Integer = 1 To Group.Count
                            If Group(i).getTx < TX Then
                                TX = Group(i).getTx
                            End If
                            If Group(i).getBx > BX Then
                                BX = Group(i).getBx
                            End If
                            If Group(i).getTy < TY Then
                                TY = Group(i).getTy
                            End If
                            If Group(i).getBy > BY Then
                                BY = Group(i).getBy
                            End If
                        Next
                        Temp_Coll.Add(TX, "TX")
                        Temp_Coll.Add(BX, "BX")
                        Temp_Coll.Add(TY, "TY")
                        Temp_Coll.Add(BY, "BY")

                        ' Boxes are appended in group order, so box i belongs to group i for the
                        ' same X and Key. A Key with no groups gets no entry here.
                        If Not (Hor_Group_3D_Size.Contains(X)) Then
                            Dim List_Of_Group_3D_Size As New Collection
                            Dim Temp1_Coll As New Collection
                            Temp1_Coll.Add(Temp_Coll)
                            List_Of_Group_3D_Size.Add(Temp1_Coll, Key)
                            Hor_Group_3D_Size.Add(List_Of_Group_3D_Size, X)
                        Else
                            If Not (Hor_Group_3D_Size(X).Contains(Key)) Then
                                Dim List_Of_Group_3D_Size As New Collection
                                List_Of_Group_3D_Size.Add(Temp_Coll)
                                Hor_Group_3D_Size(X).Add(List_Of_Group_3D_Size, Key)
                            Else
                                Hor_Group_3D_Size(X).Item(Key).Add(Temp_Coll)
                            End If

                        End If
                    Next
                Next
            End If
        Next
        Return Hor_Group_3D_Size
    End Function

    ''' <summary>
    ''' Returns the same X/Key nesting as H_Groups_In_Key_X, but each element is a Collection of
    ''' horizontal groups rather than of pieces.
    ''' </summary>
    Private Function VH_Groups_In_Key_X(ByVal X_Collection As Collection, ByVal Keys_In_X_Collection As Collection, ByVal H_Groups_In_Key_X_Collection As Collection, ByVal H_Groups_In_Key_X_Size_Collection As Collection)
        Dim VH_Pairs_Of_Pieces_In_Key_X_Collection As New Collection
        Dim Dimension As Integer = 0
        For Each X As String In X_Collection
            If Keys_In_X_Collection.Contains(X) Then
                For Each Key As String In Keys_In_X_Collection(X)
                    Dim VH_Groups_In_Key As Collection = H_Groups_In_Key_X_Collection.Item(X).Item(Key)
                    Dim List_Of_Group_3D_Size As Collection = H_Groups_In_Key_X_Size_Collection.Item(X).Item(Key)
                    Dim H_Counter As Integer = 1
                    Dim H_1_Counter As Integer = 2
                    Dim VH_Groups As New Collection
                    ' The outer bound uses the box count and the inner bound uses the group count.
                    ' The two match because both lists were built one entry per group in the same
                    ' order.
                    Do While H_Counter <= List_Of_Group_3D_Size.Count
                        Dim Current_VH_Group As New Collection
                        Dim Same_Height As Boolean = False
                        Current_VH_Group.Add(VH_Groups_In_Key.Item(H_Counter))
                        Do While H_1_Counter <= VH_Groups_In_Key.Count And Same_Height = False
                            ' The next group joins when its TY equals the current group's BY, its
                            ' TX is the same, and its width and height match. Example: boxes (TX
                            ' 0, BX 200, TY 0, BY 50) and (0, 200, 50, 100) merge because 50
                            ' equals 50 and both are 200 wide and 50 high.
                            If (List_Of_Group_3D_Size(H_Counter).Item("BY") = List_Of_Group_3D_Size.Item(H_1_Counter).Item("TY")) And (List_Of_Group_3D_Size(H_Counter).Item("TX") = List_Of_Group_3D_Size.Item(H_1_Counter).Item("TX")) And ((List_Of_Group_3D_Size(H_Counter).Item("BX") - List_Of_Group_3D_Size(H_Counter).Item("TX") = List_Of_Group_3D_Size.Item(H_1_Counter).Item("BX") - List_Of_Group_3D_Size.Item(H_1_Counter).Item("TX"))) And ((List_Of_Group_3D_Size(H_Counter).Item("BY") - List_Of_Group_3D_Size(H_Counter).Item("TY")) = (List_Of_Group_3D_Size.Item(H_1_Counter).Item("BY") - List_Of_Group_3D_Size.Item(H_1_Counter).Item("TY"))) Then
                                Current_VH_Group.Add(VH_Groups_In_Key.Item(H_1_Counter))
                            Else
                                VH_Groups.Add(Current_VH_Group)
                                Same_Height = True
                            End If

                            ' As in the horizontal pass, the failed group becomes the start of the
                            ' next VH group.
                            H_Counter = H_1_Counter
                            H_1_Counter = H_1_Counter + 1
                        Loop
                        ' Flushes the trailing VH group and moves H_Counter past the end so the
                        ' outer loop stops.
                        If H_Counter = VH_Groups_In_Key.Count And Same_Height = False Then
                            VH_Groups.Add(Current_VH_Group)
                            H_Counter = H_Counter + 1
                        End If
                    Loop
                    If Not (VH_Pairs_Of_Pieces_In_Key_X_Collection.Contains(X)) Then
                        Dim Key_Group_Collection As New Collection
                        Key_Group_Collection.Add(VH_Groups, Key)
                        VH_Pairs_Of_Pieces_In_Key_X_Collection.Add(Key_Group_Collection, X)
                    Else
                        VH_Pairs_Of_Pieces_In_Key_X_Collection(X).Add(VH_Groups, Key)
                    End If
                Next
            End If
        Next
        Return VH_Pairs_Of_Pieces_In_Key_X_Collection
    End Function

End Class
