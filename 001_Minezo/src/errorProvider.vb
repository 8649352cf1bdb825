' Shows messages in the main form's AdvTree, where each message is a top-level node named by an
' integer, holding one child node with detail text, and both are drawn in a colour style chosen by
' a severity constant. AddError registers the styles through InitErrorProvider on first use and
' ignores a number that is already shown. RefreshErrors records every node's number and expanded
' state, removes each node, passes the number to StaticText.SetHinweisText, and then restores the
' expanded state on any node found under that number. RemoveError drops one node, and ClearErrors
' drops all nodes.
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar

Public Module errorProvider


    ''' <summary>
    ''' AddError compares its e argument against these values to choose an icon and a style; any
    ''' other value gets the bullet_error icon and InfoStyle.
    ''' </summary>
    Public Const _ERROR As Integer = 0
    Public Const _WARNING As Integer = 1
    Public Const _Info As Integer = 2
    Public Const _WarningHMV As Integer = 3
    Public Const _WarningHMVGenehmigung As Integer = 4

    ''' <summary>
    ''' The members share the values 3 and 4 with _WarningHMV and _WarningHMVGenehmigung, so an
    ''' eErrorKind converted to Integer takes the same branch in AddError.
    ''' </summary>
    Public Enum eErrorKind
        HMVError = _WarningHMV
        HMVGenehmigungspflichtig = _WarningHMVGenehmigung
    End Enum

    Private Err_Idx As Integer = 0


    ''' <summary>
    ''' Every style wraps at the tree width minus 60, for example 300 gives 240. AddError runs it
    ''' only while the styles are not yet registered.
    ''' </summary>
    Public Sub InitErrorProvider()
        Dim advSize As Integer = mainForm.AdvTreeErrorProvider.Size.Width

        'INFOSTYLE
        Dim tmpStyle = New ElementStyle()
        tmpStyle.WordWrap = True
        tmpStyle.Name = "InfoStyle"
        tmpStyle.MaximumWidth = advSize - 60
        tmpStyle.TextColor = Color.Black
        ' AddError and the resize handler look styles up by these Name strings, so renaming one
        ' here breaks the matching lookup.
        mainForm.AdvTreeErrorProvider.Styles.Add(tmpStyle)

        'ERRORSTYLE
        Dim errorStyle = New ElementStyle()
        errorStyle.WordWrap = True
        errorStyle.Name = "ErrorStyle"
        errorStyle.MaximumWidth = advSize - 60
        errorStyle.TextColor = Color.Red
        mainForm.AdvTreeErrorProvider.Styles.Add(errorStyle)

        Dim warningStyle = New ElementStyle()
        warningStyle.WordWrap = True
        warningStyle.Name = "WarningStyle"
        warningStyle.MaximumWidth = advSize - 60
        warningStyle.TextColor = Color.Orange
        mainForm.AdvTreeErrorProvider.Styles.Add(warningStyle)

        Dim warningHMVStyle = New ElementStyle()
        warningHMVStyle.WordWrap = True
        warningHMVStyle.Name = "WarningHMVStyle"
        warningHMVStyle.MaximumWidth = advSize - 60
        warningHMVStyle.TextColor = Color.OrangeRed
        mainForm.AdvTreeErrorProvider.Styles.Add(warningHMVStyle)

        Dim warningHMVGenehmigungStyle = New ElementStyle()
        warningHMVGenehmigungStyle.WordWrap = True
        warningHMVGenehmigungStyle.Name = "WarningHMVGenehmigungStyle"
        warningHMVGenehmigungStyle.MaximumWidth = advSize - 60
        warningHMVGenehmigungStyle.TextColor = Color.Purple
        mainForm.AdvTreeErrorProvider.Styles.Add(warningHMVGenehmigungStyle)
    End Sub

    Public Sub AddError(name As Integer, e As Integer, txt1 As String, txt2 As String, txt3 As String, Optional tag As Integer = 0)
        Dim toDeleteNode As Node

        toDeleteNode = New Node
        ' Only the last style InitErrorProvider adds is checked, so its presence stands for all
        ' five.
        If mainForm.AdvTreeErrorProvider.Styles("WarningHMVGenehmigungStyle") Is Nothing Then InitErrorProvider()
        ' The node key is the number as text, for example 42 becomes "42"; if that node already
        ' exists nothing is changed, so new texts for the same number are ignored until
        ' RemoveError drops the old node.
        toDeleteNode = mainForm.AdvTreeErrorProvider.FindNodeByName(name.ToString())
        If toDeleteNode Is Nothing Then
            toDeleteNode = New Node
            toDeleteNode.Name = name.ToString()
            toDeleteNode.Tag = tag
            ' The heading joins the first two texts, for example "A" and "B" give "A : B", while
            ' txt3 goes into the single child node below.
            toDeleteNode.Text = txt1 + " : " + txt2
            If e = _ERROR Then
                toDeleteNode.Image = My.Resources.bullet_delete
            ElseIf e = _WARNING Then
                toDeleteNode.Image = My.Resources.bullet_error
            ElseIf e = _Info Then
                toDeleteNode.Image = My.Resources.bullet_bulb_on
            ElseIf e = _WarningHMV Then
                toDeleteNode.Image = My.Resources.bullet_error
            Else
                toDeleteNode.Image = My.Resources.bullet_error
            End If
            Dim node1 As New Node(txt3)
            node1.FullRowBackground = True
            If e = _ERROR Then
                node1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("ErrorStyle")
                toDeleteNode.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("ErrorStyle")
            ElseIf e = _WARNING Then
                node1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningStyle")
                toDeleteNode.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningStyle")
            ElseIf e = _Info Then
                node1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
                toDeleteNode.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
            ElseIf e = _WarningHMV Then
                node1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningHMVStyle")
                toDeleteNode.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningHMVStyle")
            ElseIf e = _WarningHMVGenehmigung Then
                node1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningHMVGenehmigungStyle")
                toDeleteNode.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningHMVGenehmigungStyle")
            Else
                node1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
                toDeleteNode.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
            End If
            toDeleteNode.Nodes.Add(node1)
            mainForm.AdvTreeErrorProvider.Nodes.Add(toDeleteNode)
        End If
    End Sub

    Private Sub AdvTreeErrorProvider_Resize()
        ' Only InfoStyle takes the new width; the other four styles keep the width set in
        ' InitErrorProvider.
        Dim advSize As Integer = mainForm.AdvTreeErrorProvider.Size.Width
        If mainForm.AdvTreeErrorProvider.Styles("InfoStyle") IsNot Nothing Then
            mainForm.AdvTreeErrorProvider.Styles("InfoStyle").MaximumWidth = advSize - 60
        End If
        RefreshErrors()
    End Sub

    Public Sub RefreshErrors()
        Dim Li As Integer
        Dim intNames(-1) As Integer
        Dim boolExpanded(-1) As Boolean
        ' Names and expanded states are copied first because RemoveError changes the Nodes
        ' collection during the second loop, and walking that collection while removing from it
        ' would skip entries.
        ReDim intNames(mainForm.AdvTreeErrorProvider.Nodes.Count - 1)
        ReDim boolExpanded(mainForm.AdvTreeErrorProvider.Nodes.Count - 1)

        For Li = 0 To mainForm.AdvTreeErrorProvider.Nodes.Count - 1
            Dim tmpstr As String = mainForm.AdvTreeErrorProvider.Nodes(Li).Name
            ' Node names were written as text by AddError, so they are turned back into integers
            ' here.
            intNames(Li) = tools.tools.saveCastToInteger(tmpstr)
            boolExpanded(Li) = mainForm.AdvTreeErrorProvider.Nodes(Li).Expanded
        Next
        For Li = 0 To intNames.Length - 1
            errorProvider.RemoveError(intNames(Li))
            ' SetHinweisText receives the number only after its node is gone; the lookup below
            ' then finds whatever node carries that name afterwards.
            StaticText.SetHinweisText(intNames(Li))
            Dim toDeleteNode As New Node
            ' FindNodeByName can return Nothing for a name, and setting Expanded would then fail;
            ' the Try drops that failure.
            Try
                mainForm.AdvTreeErrorProvider.FindNodeByName(intNames(Li)).Expanded = boolExpanded(Li)
            Catch ex As Exception

            End Try
        Next

    End Sub

    Public Sub RemoveError(ByRef tag As Integer)
        Dim toDeleteNode As New Node
        Try

            ' An unknown number gives no match, and any exception from the lookup or the removal
            ' is swallowed, so the call never fails outward.
            toDeleteNode = mainForm.AdvTreeErrorProvider.FindNodeByName(tag.ToString())
            mainForm.AdvTreeErrorProvider.Nodes.Remove(toDeleteNode)
        Catch ex As Exception

        End Try
    End Sub


    Public Sub ClearErrors()
        ' Registered styles stay in place, so a later AddError does not run InitErrorProvider
        ' again.
        mainForm.AdvTreeErrorProvider.Nodes.Clear()
    End Sub

End Module
