' Groups the pieces placed on one cutting sheet into vertical strips bounded by successive X
' positions, then by an order/line key, and orders each group by position. X_In_Sheet gathers the
' X cut positions through Find_Next_X. Keys_In_X and Pieces_In_Key_X then assign each piece whose
' Bx falls after the previous X and up to the current one, using the X value as a string key.
' Sort_Pieces_In_Key_X reorders those piece lists in place. Each function takes the collections
' built by the ones before it, so they run in that order.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports FensaRia
Imports FensaRia.FensaRia
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO.Ports
Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

#Region "Plano de Corte"

    ''' <summary>
    ''' Returns a 1-based Collection of Integer X positions found on the sheet.
    ''' </summary>
    Private Function X_In_Sheet(ByVal Sheet As SheetInfo)
        Dim X_Coll As New Collection

        ' Find_Next_X takes an array of sheets and an index, so the single sheet is put in slot 0
        ' of a two-slot array and slot 1 stays empty.
        Dim Sheets(1) As SheetInfo
        Dim i As Integer = 0
        Dim IsLeft As Boolean = Is_Left_Machine(Sheet)
        Sheets(0) = Sheet

        ' Each call starts from the X returned before, so the scan moves forward until Find_Next_X
        ' returns -1, which is never added.
        Do Until i = -1
            i = Find_Next_X(i, Sheets, 0)
            If i <> -1 Then
                X_Coll.Add(i)
            End If
        Loop

        ' When Is_Left_Machine is false the order is reversed, so positions 100, 200, 300 come
        ' back as 300, 200, 100.
        If Not IsLeft Then
            Dim NXColl As New Collection

            For k = X_Coll.Count To 1 Step -1
                NXColl.Add(X_Coll(k))
            Next
            X_Coll = NXColl
        End If

        Return X_Coll
    End Function


    ''' <summary>
    ''' Maps each X, as a string key, to a Collection of distinct "CodOP/CodLinha" strings. An X
    ''' that no piece falls under gets no entry.
    ''' </summary>
    Private Function Keys_In_X(ByVal Sheet As SheetInfo, ByVal X_Collection As Collection)
        Dim Keys_In_X_Collection As New Collection
        Dim Last As Integer = 0
        Dim Current As Integer = 0

        For Each Current In X_Collection
            For i = 0 To Sheet.getNoPieces - 1
                ' A piece belongs to the first X at or above its Bx. With X values 100 and 250, a
                ' piece at Bx 100 goes under "100" and one at Bx 180 goes under "250".
                If Sheet.getUsed(i).getBx <= Current And Sheet.getUsed(i).getBx > Last Then
                    Dim id = Sheet.getUsed(i).getExternalID
                    Dim OP As String = Me.inf_vidros(id).CodOP
                    Dim Glass As String = Me.inf_vidros(id).CodLinha
                    Dim KEY As String = OP + "/" + Glass

                    ' The first key for an X creates its list. Later keys are compared one by one,
                    ' so each key appears only once per X.
                    If Not Keys_In_X_Collection.Contains(Current.ToString) Then
                        Dim Key_List As New Collection
                        Key_List.Add(KEY)
                        Keys_In_X_Collection.Add(Key_List, Current.ToString)
                    Else
                        Dim Already_Found As Boolean = False
                        For Each Existing_Key As String In Keys_In_X_Collection(Current.ToString)
                            If Existing_Key = KEY Then
                                Already_Found = True
                                Exit For
                            End If
                        Next
                        If Not Already_Found Then
                            Keys_In_X_Collection(Current.ToString).Add(KEY)
                        End If
                    End If
                End If
            Next
            ' The next interval starts just after this X.
            Last = Current
        Next

        Return Keys_In_X_Collection
    End Function
    ''' <summary>
    ''' Builds a two-level map from X string to key to a Collection of piece objects. It uses the
    ''' same interval rule as Keys_In_X, so both results share the same X and key names.
    ''' Keys_In_X_Collection is not read here.
    ''' </summary>
    Private Function Pieces_In_Key_X(ByVal Sheet As SheetInfo, ByVal X_Collection As Collection, ByVal Keys_In_X_Collection As Collection)
        Dim Pieces_In_Key_X_Collection As New Collection ' Collection( Key -> Collection( Piece ) )
        Dim Last_X As Integer = 0

        ' Current_X is a String. Comparing it with getBx and assigning it to Last_X rely on
        ' implicit conversion, so the X values must be numeric.
        For Each Current_X As String In X_Collection
            For i = 0 To Sheet.getNoPieces - 1
                If Sheet.getUsed(i).getBx <= Current_X And Sheet.getUsed(i).getBx > Last_X Then
                    Dim id = Sheet.getUsed(i).getExternalID
                    Dim OP As String = Me.inf_vidros(id).CodOP
                    Dim Glass = Me.inf_vidros(id).CodLinha
                    Dim KEY As String = OP + "/" + Glass

                    If Not Pieces_In_Key_X_Collection.Contains(Current_X) Then
                        Dim Key_List = New Collection
                        Dim Piece_List As New Collection
                        Piece_List.Add(Sheet.getUsed(i))
                        Key_List.Add(Piece_List, KEY)
                        Pieces_In_Key_X_Collection.Add(Key_List, Current_X)
                    Else
                        If Not Pieces_In_Key_X_Collection(Current_X).Contains(KEY) Then
                            'Add Key Context for X
                            Dim Piece_List As New Collection
                            Piece_List.Add(Sheet.getUsed(i))
                            Pieces_In_Key_X_Collection(Current_X).Add(Piece_List, KEY)
                        Else
                            'Add Pices to Context
                            Pieces_In_Key_X_Collection(Current_X).Item(KEY).Add(Sheet.getUsed(i))
                        End If

                    End If
                End If
            Next

            Last_X = Current_X
        Next

        Return Pieces_In_Key_X_Collection
    End Function
    ''' <summary>
    ''' Sorts each X/key piece list by smallest Ty first, then smallest Tx, using a selection sort.
    ''' </summary>
    Private Function Sort_Pieces_In_Key_X(ByVal X_Collection As Collection, _
                                          ByVal Keys_In_X_Collection As Collection, _
                                          ByVal Pieces_In_Key_X_Collection As Collection)
        Dim Pieces_In_Key_X_Collection_Sorted As New Collection
        Dim CurrentX_Key As String
        Dim CurrentKey_X As String
        Dim Li_Sorted As Collection
        Dim L_ty As Integer
        Dim L_tx As Integer
        For Each CurrentX_Key In X_Collection
            ' Xs with no pieces have no entry in either map and are skipped.
            If Keys_In_X_Collection.Contains(CurrentX_Key) Then
                For Each CurrentKey_X In Keys_In_X_Collection(CurrentX_Key)
                    Li_Sorted = New Collection

                    ' Each pass moves one piece into Li_Sorted. For pieces at (Ty,Tx) (10,50),
                    ' (5,30), (5,20), the result is (5,20), (5,30), (10,50).
                    Do While Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Count > 0
                        L_ty = 65500
                        L_tx = 65500

                        ' Both minima start at 65500 and drop only when a smaller coordinate is
                        ' found. This first pass finds the lowest Ty, and the next pass finds the
                        ' lowest Tx among pieces sharing it.
                        For i = 1 To Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Count
                            If Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTy < L_ty Then
                                L_ty = Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTy
                            End If
                        Next

                        For i = 1 To Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Count
                            If Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTy = L_ty Then
                                If Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTx < L_tx Then
                                    L_tx = Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTx
                                End If
                            End If
                        Next

                        ' Removes the first piece matching both minima, so pieces with equal Ty
                        ' and Tx keep their relative order. Exit For is needed because removing an
                        ' item shifts the later indices.
                        For i = 1 To Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Count
                            If Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTy = L_ty _
                            And Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i).getTx = L_tx Then
                                Li_Sorted.Add(Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Item(i))
                                Pieces_In_Key_X_Collection(CurrentX_Key).Item(CurrentKey_X).Remove(i)
                                Exit For
                            End If
                        Next
                    Loop

                    ' A Collection item cannot be replaced, so the key's entry is removed and
                    ' added again with the sorted list. The loop walks Keys_In_X_Collection, so
                    ' changing this collection does not disturb it.
                    Pieces_In_Key_X_Collection(CurrentX_Key).Remove(CurrentKey_X)
                    Pieces_In_Key_X_Collection(CurrentX_Key).Add(Li_Sorted, CurrentKey_X)
                Next    'CurrentKey_X
                ' The result is the same object as the input, now changed in place. If no X has
                ' keys, the new empty Collection is returned instead.
                Pieces_In_Key_X_Collection_Sorted = Pieces_In_Key_X_Collection
            End If
        Next    'CurrentX_Key
        Return Pieces_In_Key_X_Collection_Sorted
    End Function
#End Region


End Class
