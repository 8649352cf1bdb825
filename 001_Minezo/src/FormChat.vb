''' <summary>
''' Shows the rows of a Chat table as bubble controls in the panel flp and posts new messages to
''' that table. lastMessageIDX holds the highest IDX already shown, and chat_reload fetches rows
''' above it and then advances it. The timer started in chat_Load polls the table's maximum IDX, so
''' a reload runs only when newer rows exist. Sending inserts a row and then reloads, so the sent
''' text appears from the table like any other message. One toolbar button clears only the panel,
''' while the other also deletes every table row.
''' </summary>
Public Class FormChat


    Private Function loadMaxIDX() As Integer

        Dim sqlText As String = "SELECT max([IDX])  FROM [DALDEMEX].[dbo].[Chat]"
        Dim ds As String = sql.SQL.runSelectAtomicSql("Minezo", sqlText)

        Return tools.tools.saveCastToInteger(ds)

    End Function

    Private Sub addBubble(senderIDX As Integer, senderName As String, msg As String)
        Dim b As bubbleChat = New bubbleChat
        With b
            .Text = msg
            .sender = senderName
            .senderIDX = tools.tools.saveCastToInteger(CStr(senderIDX))
            ' Bubbles from the logged-in user go on the right, and all others go on the left.
            If (.senderIDX = currentUser.UserIDX) Then
                .Orientation = bubbleChat.LeftRight.Right
            Else
                .Orientation = bubbleChat.LeftRight.Left
            End If
            .Size = New Size(flp.Width, 60)
        End With

        flp.Controls.Add(b)
        flp.ScrollControlIntoView(b)
    End Sub

    Private Sub chat_reload(startIDX As Integer, head As Integer)

        Dim sqlText As String

        ' The inner query takes the head newest rows above startIDX in descending order, and the
        ' outer query turns them ascending so bubbles are appended oldest first. With rows 11 to
        ' 20 present, startIDX 10 and head 5, rows 20 to 16 are taken and shown as 16 to 20.
        sqlText = ";with CTE as (SELECT Top " & head.ToString

        sqlText = sqlText & " [IDX]
        ,[Absender]
        ,[Message]
        ,[AbsenderName]
        FROM [DALDEMEX].[dbo].[Chat] where IDX > " & startIDX.ToString & " ORDER BY [IDX] DESC)
    
         SELECT * 
        FROM CTE
        ORDER BY [IDX]"

        ' Columns come back as 0 IDX, 1 Absender, 2 Message and 3 AbsenderName, matching the
        ' indexes used below.
        Dim ds(,) As String = sql.SQL.runSelectMultiColSql("Minezo", sqlText, 4)

        Dim zeile As Integer = 0
        ' Starting from the current value leaves lastMessageIDX unchanged when no rows come back.
        Dim maxReadIDX As Integer = lastMessageIDX
        For zeile = 0 To sql.SQL.getAnzahlDatensaetze(ds) - 1
            Dim DS1() = sql.SQL.getDatensatz(ds, zeile)
            If Not DS1 Is Nothing Then
                addBubble(tools.tools.saveCastToInteger(DS1(1)), DS1(3), DS1(2))
                Dim rowIDX As Integer = tools.tools.saveCastToInteger(DS1(0))
                If rowIDX > maxReadIDX Then
                    maxReadIDX = rowIDX
                End If
            End If
        Next

        lastMessageIDX = maxReadIDX
    End Sub

    Private Sub chat_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        chat_reload(0, Chat_Read_Head)


        Timer1.Interval = Chat_Update_Intervall
        Timer1.Enabled = True
    End Sub

    Private Sub flp_Resize(sender As Object, e As EventArgs) Handles flp.Resize

        For Each ctrl As Control In flp.Controls
            ctrl.Width = flp.Width
        Next
    End Sub

    Private lastMessageIDX As Integer = 0

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles ButtonXSenden.Click

        Dim b As bubbleChat = New bubbleChat
        With b
            .Text = TextBoxX1.Text
            .sender = currentUser.UserName
            .senderIDX = currentUser.UserIDX
            .Orientation = bubbleChat.LeftRight.Right
            .Size = New Size(flp.Width, 60)
        End With

        flp.Controls.Add(b)
        flp.ScrollControlIntoView(b)
        Dim werte As String = ""

        ' Single quotes in the message and the name are doubled so they stay inside the SQL string
        ' literals, while the sender IDX goes in unquoted as a number.
        werte = "" & b.senderIDX.ToString & ",'"
        werte = werte & Replace(b.Text, "'", "''") & "','"
        werte = werte & Replace(b.sender, "'", "''") & "'"
        Dim sqlText As String = "INSERT INTO  [DALDEMEX].[dbo].[Chat] "
        sqlText = sqlText & " (Absender,Message,AbsenderName) "
        sqlText = sqlText & "VALUES (" & werte & " )"

        sql.SQL.runUpdateAtomicSqlGetIDentity("Minezo", sqlText)

        ' The temporary bubble is discarded because the reload that follows adds the stored row
        ' and moves lastMessageIDX past it.
        flp.Controls.Remove(b)
        b.Dispose()
        chat_reload(lastMessageIDX, Chat_Read_Head)

        TextBoxX1.Clear()
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If loadMaxIDX() > lastMessageIDX Then
            chat_reload(lastMessageIDX, Chat_Read_Head)
        End If

    End Sub

    Private Sub ToolStripButtonLoeschen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLoeschen.Click
        flp.Controls.Clear()
    End Sub

    Private Sub ToolStripButtonDelete_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDelete.Click
        Dim sqlText As String


        sqlText = "DELETE  FROM [DALDEMEX].[dbo].[Chat]"


        sql.SQL.runUpdateAtomicSql("Minezo", sqlText)
        flp.Controls.Clear()
    End Sub
End Class
