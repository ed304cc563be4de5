Namespace Controls
    ''' <summary>
    ''' The button strip of a card (new, save, delete, previous and next record) or of a catalogue
    ''' grid (pages, new, save, delete).
    ''' </summary>
    Public Class PageNavigator
        Inherits UserControl

        ''' <summary>
        ''' None selects the card buttons and CHECK selects the catalogue grid buttons.
        ''' </summary>
        Public Enum TypeView
            None = 0
            CHECK
        End Enum

        Public Property DataGridView1 As DataGridView
        ''' <summary>
        ''' The owning PageDataGrid sets this, and the grid buttons' handlers read it when they are
        ''' clicked.
        ''' </summary>
        Public Property PageDataGrid1 As PageDataGrid
        ''' <summary>
        ''' False when the grid shows all its rows on one page; on a card it stops Previous and
        ''' Next.
        ''' </summary>
        Public Property Pager_Exists As Boolean = True

        ''' <summary>Raised for a row that the user starts in the grid, to set its default values.</summary>
        Public Event OnDefaultValuesNeeded(ByVal sender As Object, ByRef row As DataRow)

        ''' <summary>
        ''' The strip grows and shrinks with its buttons, so an AutoSize navigator fits them.
        ''' </summary>
        Private ReadOnly Strip As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
        Friend ReadOnly PageLabel As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left}

        Public Sub New()
            Controls.Add(Strip)
            ' Every navigator starts with the card buttons; PageDataGrid then switches to CHECK,
            ' and Clear removes these buttons.
            SetDefaultButtons(TypeView.None)
        End Sub

        ''' <summary>
        ''' Buttons are added in the order of the calls, so the order in SetDefaultButtons is the
        ''' order on screen.
        ''' </summary>
        Private Function Button(ByVal name As String, ByVal text As String, ByVal click As EventHandler) As Button
            Dim b As New Button With {.Name = name, .Text = text, .AutoSize = True}
            AddHandler b.Click, click
            Strip.Controls.Add(b)
            Return b
        End Function

        ''' <summary>None: the buttons of a card; CHECK: those of a catalogue grid.</summary>
        Public Sub SetDefaultButtons(ByVal view As TypeView)
            ' Clearing first means repeated calls do not stack buttons; PageLabel is added back
            ' only in the grid view.
            Strip.Controls.Clear()
            If view = TypeView.CHECK Then
                ' The page buttons rely on ShowPage keeping the number in range: Previous on page
                ' 0 asks for -1 and stays at 0, and Last asks for Integer.MaxValue and lands on
                ' the final page.
                Button("First", "|<", Sub() PageDataGrid1.ShowPage(0))
                Button("Previous", "<", Sub() PageDataGrid1.ShowPage(PageDataGrid1.Page - 1))
                Strip.Controls.Add(PageLabel)
                Button("Next", ">", Sub() PageDataGrid1.ShowPage(PageDataGrid1.Page + 1))
                Button("Last", ">|", Sub() PageDataGrid1.ShowPage(Integer.MaxValue))
                Button("New", "Новый", Sub() PageDataGrid1.NewRecord())
                Button("Save", "Сохранить", Sub() PageDataGrid1.SaveRows())
                Button("Delete", "Удалить", Sub() PageDataGrid1.DeleteRow())
            Else
                ' A second card of the same class is built with its parameterless constructor and
                ' opened on the same menu row with no key, so it shows a new record while this
                ' card stays open.
                Button("New", "Новый", Sub() Card.GetType().GetConstructor(Type.EmptyTypes).Invoke(Nothing).Open(Card.MenuRow))
                ' The toolbar saves without asking.
                Button("Save", "Сохранить", Sub() Record_Save(False))
                Button("Delete", "Удалить", Sub() Record_Delete())
                Button("Previous", "<", Sub() Record_Move("<"))
                Button("Next", ">", Sub() Record_Move(">"))
            End If
        End Sub

        ''' <summary>
        ''' The row is passed ByRef so handlers receive it as the event declares.
        ''' </summary>
        Friend Sub RaiseDefaultValuesNeeded(ByRef row As DataRow)
            RaiseEvent OnDefaultValuesNeeded(Me, row)
        End Sub

        Private ReadOnly Property Card As FormDefault
            Get
                ' The card is the form that hosts the navigator; on any other form this is
                ' Nothing.
                Return TryCast(FindForm(), FormDefault)
            End Get
        End Property

        ''' <summary>Writes the card's controls to its record; a new record's key is shown.</summary>
        Public Function Record_Save(Optional ByVal Ask As Boolean = True) As Boolean
            Dim frm As FormDefault = Card
            ' Confirmation is asked only when Ask is True.
            If Ask AndAlso MsgBox("Сохранить запись?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, frm.Text) <> MsgBoxResult.Yes Then Return False
            Try
                ' ReadControls throws a FormatException naming the column for text that does not
                ' convert; the message is shown and nothing is written.
                frm.ReadControls()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, frm.Text)
                Return False
            End Try
            ' ReadControls assigns only values that differ, so an unchanged row means there is
            ' nothing to write.
            If frm.Record.RowState = DataRowState.Unchanged Then Return True
            If Not Core.MyAdapter.SaveRow(frm.Record, frm.MenuRow.TableName, frm.MenuRow.KeyField, frm.MenuRow.ConnectionID) Then
                MsgBox(Core.INIT.ErrorText, MsgBoxStyle.Critical, frm.Text)
                Return False
            End If
            ' The key control is filled from the record after the write, because ReadControls
            ' skips the key column; this is how a new record's key reaches the screen.
            Dim keys = frm.Controls.Find(frm.MenuRow.KeyField, True)
            If keys.Length > 0 Then keys(0).Text = frm.Record(frm.MenuRow.KeyField).ToString
            Return True
        End Function

        Private Sub Record_Delete()
            Dim frm As FormDefault = Card
            If MsgBox("Удалить запись?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, frm.Text) <> MsgBoxResult.Yes Then Return
            ' An added row was never stored, so deleting it only closes the card.
            If frm.Record.RowState = DataRowState.Added Then frm.Close() : Return
            ' Delete marks the row and SaveRow writes the deletion; the card closes only when the
            ' write succeeds.
            frm.Record.Delete()
            If Core.MyAdapter.SaveRow(frm.Record, frm.MenuRow.TableName, frm.MenuRow.KeyField, frm.MenuRow.ConnectionID) Then frm.Close() Else MsgBox(Core.INIT.ErrorText, MsgBoxStyle.Critical, frm.Text)
        End Sub

        ''' <summary>Shows the record with the next smaller ("&lt;") or larger ("&gt;") key in a fresh card, as New does.</summary>
        Private Sub Record_Move(ByVal direction As String)
            Dim frm As FormDefault = Card
            ' A new record has no key to compare, and with Pager_Exists False moving is off.
            If Not Pager_Exists OrElse frm.Record.RowState = DataRowState.Added Then Return
            Dim m = frm.MenuRow
            ' For example, with key 17, "<" gives Max([key]) WHERE [key] < 17, which is the
            ' nearest smaller key; ">" uses Min with > to get the nearest larger one.
            Dim da = New Core.MyAdapter().GetDbDataAdapter("SELECT " & If(direction = "<", "Max", "Min") & "([" & m.KeyField & "]) FROM [" & m.TableName & "] WHERE [" & m.KeyField & "] " & direction & " ?", CommandType.Text, m.ConnectionID, True)
            Dim p = da.SelectCommand.CreateParameter()
            p.Value = frm.Record(m.KeyField)
            da.SelectCommand.Parameters.Add(p)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The aggregate returns one row; DBNull there means there is no record further on, so
            ' the card stays.
            If IsDBNull(dt.Rows(0)(0)) Then Return
            ' The new card of the same class opens before the old one closes.
            CType(Activator.CreateInstance(frm.GetType), FormDefault).Open(m, dt.Rows(0)(0))
            frm.Close()
        End Sub
    End Class
End Namespace
