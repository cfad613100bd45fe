''' <summary>
''' Walks a fixed nine-node binary tree held in parallel child arrays, listing node labels in the
''' list view in preorder, inorder or postorder depending on which option is checked. The load
''' handler builds the tree, and the click handler walks it iteratively using one shared stack and a
''' zero sentinel.
''' </summary>
Public Class Form1
    Dim pila As New Stack()
    ''' <summary>
    ''' These are child links by node index, where 0 means no child and index 1 is the root.
    ''' </summary>
    Dim der(100) As Integer
    Dim izq(100) As Integer
    Dim Info(100) As String
    Dim ptr As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        izq(1) = 2
        izq(2) = 4
        izq(3) = 8
        izq(4) = 5
        izq(5) = 0
        izq(6) = 0
        izq(7) = 0
        izq(8) = 0
        izq(9) = 0

        Info(1) = "A"
        Info(2) = "B"
        Info(3) = "C"
        Info(4) = "D"
        Info(5) = "G"
        Info(6) = "H"
        Info(7) = "K"
        Info(8) = "E"
        Info(9) = "F"

        der(1) = 3
        der(2) = 0
        der(3) = 9
        der(4) = 6
        der(5) = 0
        der(6) = 7
        der(7) = 0
        der(8) = 0
        der(9) = 0

    End Sub

    Private Sub CMD_RECORRIDO_Click(sender As Object, e As EventArgs) Handles CMD_RECORRIDO.Click
        LV_INFO.Items.Clear()
        ' This zero is a sentinel: popping it sets ptr to 0 and ends the walk.
        pila.Push(0)
        ptr = 1

        If BTN_PRE.Checked = True Then
            While (ptr <> 0)
                LV_INFO.Items.Add(Info(ptr))
                ' The right child is saved before going left, so it is visited after the left
                ' subtree, and this tree lists A B D G H K C E F.
                If (der(ptr) <> 0) Then
                    pila.Push(der(ptr))
                End If

                If (izq(ptr) <> 0) Then
                    ptr = izq(ptr)
                Else
                    ptr = pila.Pop
                End If

            End While
        Else
            If BTN_IN.Checked = True Then
                While (ptr <> 0)
                    ' Every node down the left chain is pushed first; popped nodes are then
                    ' listed, and a right child restarts the descent.
                    While (ptr <> 0)
                        pila.Push(ptr)
                        ptr = izq(ptr)
                    End While

                    ptr = pila.Pop

                    While (ptr <> 0)
                        LV_INFO.Items.Add(Info(ptr))
                        If (der(ptr) <> 0) Then
                            ptr = der(ptr)
                            Exit While
                        End If
                        ptr = pila.Pop
                    End While

                End While
            Else
                While (ptr <> 0)

                    While (ptr <> 0)
                        pila.Push(ptr)
                        If (der(ptr) <> 0) Then
                            ' A negative index marks a right subtree still to walk, unlike
                            ' positive nodes, which are waiting to be listed.
                            pila.Push(-der(ptr))
                        End If
                        ptr = izq(ptr)

                    End While

                    ptr = pila.Pop

                    While ptr > 0
                        LV_INFO.Items.Add(Info(ptr))
                        ptr = pila.Pop
                    End While

                    ' A negative pop resumes at that right child, while the zero sentinel ends the
                    ' walk.
                    If ptr < 0 Then
                        ptr = -ptr
                    Else
                        Exit While
                    End If

                End While

            End If
        End If

    End Sub

    Private Sub BTN_PRE_CheckedChanged(sender As Object, e As EventArgs) Handles BTN_PRE.CheckedChanged

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub LV_INFO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LV_INFO.SelectedIndexChanged

    End Sub
End Class
