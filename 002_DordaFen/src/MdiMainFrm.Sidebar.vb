' Mirrors the main menu strip as a scrollable sidebar of flat buttons: top-level menu items become
' category buttons and their drop-down items become indented rows inside group panels that are
' built lazily. Each row is a SidebarEntry, reachable from its button through sidebarEntries and
' from its menu item through sidebarItems, and both maps must be kept in step. BindSideMenu must
' run before any other member here, and UnbindSideMenu or the Disposed handler undoes it. Menu
' events keep the rows in sync, and a message filter and ProcessCmdKey scroll the sidebar by
' moving the inner panel inside its viewport.
Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

#End Region

    ''' <summary>
    ''' Sets up the sidebar from the designer-laid buttons, then registers every handler that
    ''' UnbindSideMenu later removes.
    ''' </summary>
    Private Sub BindSideMenu()
        ' The designer sizes are recorded only on the first bind, so binding again after an unbind
        ' keeps the original values rather than ones changed at run time.
        If sidebarWidth = 0 Then
            sidebarWidth = SideMenuePannel.Width
            sidebarHomeWidth = SideHomeButton.Width
            sidebarToggleWidth = SideToggleButton.Width
            sidebarHeaderPadding = SideHeaderPanel.Padding
            sidebarHeaderHeight = SideHeaderPanel.Height
            sidebarClassicWidth = ClassicViewButton.Width
            sidebarClassicCaption = ClassicViewButton.Text
            sidebarCategoryPadding = SideHeadCreationButton.Padding
        End If
        sidebarTips = New ToolTip(components)
        SideNavigationViewport.AutoScroll = False
        sidebarCommandFont = New Drawing.Font(SideNavigationPanel.Font, FontStyle.Italic)
        ' Designer buttons act as templates keyed by their Tag, and AddSidebarRow reuses one for
        ' the top-level item whose Name matches. Two buttons with the same Tag would make Add
        ' throw.
        For Each instance In SideNavigationPanel.Controls.OfType(Of Button)()
            sidebarTemplates.Add(CStr(instance.Tag), instance)
        Next instance
        BindSidebarRows(SideNavigationPanel, MenuStrip1, Nothing)
        ' Templates with no matching menu item stay hidden.
        For Each template In sidebarTemplates.Values
            If (Not sidebarEntries.ContainsKey(template)) Then template.Visible = False
        Next template
        AddHandler MenuStrip1.ItemAdded, AddressOf SidebarCollectionChanged
        AddHandler MenuStrip1.ItemRemoved, AddressOf SidebarCollectionChanged
        ' Picks the first available and enabled category as it appears on screen. With Dock Top,
        ' the control with the highest child index is placed topmost, hence the descending order.
        selectedCategory = (From btn In SideNavigationPanel.Controls.OfType(Of Button)() Where sidebarEntries.ContainsKey(btn) AndAlso sidebarEntries(btn).Item.Available AndAlso sidebarEntries(btn).Item.Enabled Order By SideNavigationPanel.Controls.GetChildIndex(btn) Descending).FirstOrDefault()
        AddHandler MenuStrip1.EnabledChanged, AddressOf SidebarMenuEnabledChanged
        sidebarTips.SetToolTip(ClassicViewButton, ClassicViewButton.AccessibleName)
        sidebarTips.SetToolTip(SideHomeButton, SideHomeButton.AccessibleName)
        sidebarTips.SetToolTip(SideSwitchButton, SideSwitchButton.AccessibleName)
        sidebarTips.SetToolTip(SideLogoutButton, SideLogoutButton.AccessibleName)
        RefreshSidebar()
        ' The panel is taken off auto-size and docking so that FitSidebarContent and
        ' ScrollSidebarBy can place it by hand. Scrolling is done by moving its Top.
        SideNavigationPanel.AutoSize = False
        SideNavigationPanel.Dock = DockStyle.None
        AddHandler SideNavigationViewport.SizeChanged, AddressOf FitSidebarContent
        AddHandler SideNavigationViewport.VisibleChanged, AddressOf FitSidebarContent
        AddHandler SideNavigationPanel.Layout, AddressOf FitSidebarContent
        FitSidebarContent(Me, EventArgs.Empty)
        ' The filter lets IMessageFilter_PreFilterMessage catch mouse-wheel messages before the
        ' control under the cursor gets them.
        Application.AddMessageFilter(Me)
        AddHandler Application.Idle, AddressOf CheckDashboardVisibility
        AddHandler Application.EnterThreadModal, AddressOf QueueDashboardCheck
        AddHandler Application.LeaveThreadModal, AddressOf QueueDashboardCheck
    End Sub
    ''' <summary>
    ''' Also called from both teardown paths, so the idle and modal handlers are never left attached
    ''' to a disposed form.
    ''' </summary>
    Private Sub StopDashboardChecks()
        RemoveHandler Application.Idle, AddressOf CheckDashboardVisibility
        RemoveHandler Application.EnterThreadModal, AddressOf QueueDashboardCheck
        RemoveHandler Application.LeaveThreadModal, AddressOf QueueDashboardCheck
    End Sub
    Private Sub UnbindSideMenu()
        ' A null tooltip means the sidebar was never bound or was already unbound, so this method
        ' and SidebarDisposed run their cleanup at most once between them.
        If (sidebarTips Is Nothing) Then Return
        StopDashboardChecks()
        RemoveHandler MenuStrip1.ItemAdded, AddressOf SidebarCollectionChanged
        RemoveHandler MenuStrip1.ItemRemoved, AddressOf SidebarCollectionChanged
        RemoveHandler MenuStrip1.EnabledChanged, AddressOf SidebarMenuEnabledChanged
        RemoveHandler SideNavigationViewport.SizeChanged, AddressOf FitSidebarContent
        RemoveHandler SideNavigationViewport.VisibleChanged, AddressOf FitSidebarContent
        RemoveHandler SideNavigationPanel.Layout, AddressOf FitSidebarContent
        ' Only top-level rows are passed, because RemoveSidebarRow recurses into group panels. The
        ' query is copied to an array first because each removal changes sidebarEntries.
        For Each ItemArray In (From entry In sidebarEntries.Values Where entry.Depth = 0).ToArray()
            RemoveSidebarRow(ItemArray)
        Next ItemArray
        sidebarTemplates.Clear()
        sidebarTips.Dispose()
        sidebarTips = Nothing
        sidebarCommandFont.Dispose()
        Application.RemoveMessageFilter(Me)
    End Sub
    ''' <summary>
    ''' Runs when the form is disposed without UnbindSideMenu. It releases the global hooks and the
    ''' tinted icon copies but leaves the rows to be disposed along with the form.
    ''' </summary>
    Private Sub SidebarDisposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If (sidebarTips Is Nothing) Then Return
        StopDashboardChecks()
        Application.RemoveMessageFilter(Me)
        For Each entry In sidebarEntries.Values : entry.DisposeIconCopies() : Next entry
        sidebarCommandFont.Dispose()
    End Sub
    ''' <summary>
    ''' Sizes the panel to the total height of its visible children, never less than the viewport,
    ''' and keeps the current scroll offset inside the new range.
    ''' </summary>
    Private Sub FitSidebarContent(sender As Object, e As EventArgs)
        If (Not SideNavigationViewport.Visible) Then Return
        Dim size = SideNavigationViewport.ClientSize
        Dim actualHeight = SideNavigationPanel.Padding.Vertical
        For Each control As Control In SideNavigationPanel.Controls
            If (control.Visible) Then actualHeight += control.Height
        Next control
        actualHeight = Math.Max(actualHeight, size.Height)
        ' Example: viewport 400, content 600, Top was -300. This gives Max(-200, Min(0, -300)) =
        ' -200, so shrinking content never leaves a gap under the last row. When the content fits,
        ' Top becomes 0.
        Dim top = Math.Max(size.Height - actualHeight, Math.Min(0, SideNavigationPanel.Top))
        SideNavigationPanel.SetBounds(0, top, size.Width, actualHeight)
    End Sub
    ''' <summary>
    ''' Scrolls relative to the current position: the new offset is the old offset (-Top) plus
    ''' pixels, clamped to 0 through the overflow height. For example, Top = -100 and pixels = -45
    ''' give Top = -55.
    ''' </summary>
    Private Sub ScrollSidebarBy(ByVal pixels As Integer)
        Dim maxScroll = Math.Max(0, SideNavigationPanel.Height - SideNavigationViewport.ClientSize.Height)
        Dim visible = Math.Min(maxScroll, Math.Max(0, pixels - SideNavigationPanel.Top))
        SideNavigationPanel.Top = -visible
    End Sub
    ''' <summary>
    ''' Handles mouse-wheel messages (&amp;H20A) for the active form while the pointer is over the
    ''' visible viewport and the content overflows. Returning True swallows the message, so nothing
    ''' else scrolls.
    ''' </summary>
    Private Function IMessageFilter_PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        If Not (m.Msg = &H20A AndAlso ActiveForm Is Me AndAlso SideNavigationViewport.Visible) Then Return False
        Dim cursor = m.LParam.ToInt64()
        ' The cursor's screen x and y are the low and high 16-bit words of LParam. The shifts
        ' sign-extend them so that negative coordinates on multi-monitor setups stay correct.
        Dim location = New Point(CInt(cursor << 48 >> 48), CInt(cursor << 32 >> 48))
        If Not (SideNavigationViewport.RectangleToScreen(SideNavigationViewport.ClientRectangle).Contains(location)) Then Return False
        If Not (SideNavigationPanel.Height > SideNavigationViewport.ClientSize.Height) Then Return False
        ' The wheel delta is the signed high word of WParam's low 32 bits.
        Dim change = CInt(m.WParam.ToInt64() << 32 >> 48)
        Dim lines = SystemInformation.MouseWheelScrollLines
        ' A negative lines setting means page-at-a-time scrolling, so one notch moves a whole
        ' viewport height.
        Dim linePixels = If(lines < 0, SideNavigationViewport.ClientSize.Height, lines * SideNavigationPanel.Font.Height)
        ' Example: one notch forward (delta 120), 3 lines, font height 15 gives 0 - 120*45/120 =
        ' -45 pixels, which scrolls toward the top. A fractional result from high-resolution
        ' wheels is kept in sidebarWheelRemainder and added to the next message.
        Dim wheelDistance = sidebarWheelRemainder - change * CDbl(linePixels) / SystemInformation.MouseWheelScrollDelta
        Dim scroll = CInt(Fix(wheelDistance))
        sidebarWheelRemainder = wheelDistance - scroll
        ScrollSidebarBy(scroll)
        Return True
    End Function
    ''' <summary>
    ''' Up and Down move focus between sidebar buttons in screen order while focus is inside the
    ''' viewport. Any other key, or focus on a non-button, falls through to the base handler.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If Not ((keyData = Keys.Up OrElse keyData = Keys.Down) AndAlso SideNavigationViewport IsNot Nothing AndAlso SideNavigationViewport.ContainsFocus) Then Return MyBase.ProcessCmdKey(msg, keyData)
        Dim entries As Button() = (From b In sidebarEntries.Keys Where b.CanSelect Order By b.PointToScreen(Point.Empty).Y).ToArray()
        Dim index = Array.FindIndex(entries, Function(b) b.Focused)
        If (index < 0) Then Return MyBase.ProcessCmdKey(msg, keyData)
        Dim direction = If(keyData = Keys.Down, 1, -1)
        Dim visibleArea = SideNavigationViewport.RectangleToScreen(SideNavigationViewport.ClientRectangle)
        ' The target is clamped, so at either end the focus stays on the same button but the list
        ' still scrolls by that button's height.
        Dim target = Math.Max(0, Math.Min(entries.Length - 1, index + direction))
        Dim visibleCurrent = visibleArea.IntersectsWith(entries(index).RectangleToScreen(entries(index).ClientRectangle))
        ScrollSidebarBy(direction * entries(target).Height)
        Dim nextEntry = entries(target)
        ' If the focused button had been scrolled out of view, focus goes to the first visible
        ' button when moving down or the last when moving up, not to its neighbour off-screen.
        If Not visibleCurrent Then
            nextEntry = If(direction > 0, entries.Where(Function(b) visibleArea.IntersectsWith(b.RectangleToScreen(b.ClientRectangle))).FirstOrDefault(), entries.Where(Function(b) visibleArea.IntersectsWith(b.RectangleToScreen(b.ClientRectangle))).LastOrDefault())
            If nextEntry Is Nothing Then nextEntry = entries(target)
        End If
        nextEntry.Focus()
        Return True
    End Function
    ''' <summary>
    ''' Runs on Enter so that a button reached by Tab is scrolled fully into view. Example: viewport
    ''' 400, button top 380, height 35 scrolls by 15.
    ''' </summary>
    Private Sub RevealSidebarFocus(sender As Object, e As EventArgs)
        Dim focused = DirectCast(sender, Button)
        Dim top = SideNavigationViewport.PointToClient(focused.PointToScreen(Point.Empty)).Y
        If (top < 0) Then
            ScrollSidebarBy(top)
        ElseIf (top + focused.Height > SideNavigationViewport.ClientSize.Height) Then
            ScrollSidebarBy(top + focused.Height - SideNavigationViewport.ClientSize.Height)
        End If
    End Sub
    ''' <summary>
    ''' Creates missing rows for the strip's menu items and reorders all of them. Items are walked
    ''' last to first with a rising child index, so the first item ends up topmost and each group
    ''' panel sits directly below its button.
    ''' </summary>
    Private Sub BindSidebarRows(ByVal host As Panel, ByVal source As ToolStrip, ByVal parent As SidebarEntry)
        host.SuspendLayout()
        Try
            Dim items = source.Items.OfType(Of ToolStripMenuItem)().ToArray()
            Dim index = 0
            For position As Integer = items.Length - 1 To 0 Step -1
                Dim item = items(position)
                Dim entry As SidebarEntry = Nothing
                If Not sidebarItems.TryGetValue(item, entry) Then entry = AddSidebarRow(host, item, parent)
                If (entry.GroupPanel IsNot Nothing) Then
                    ' Example with items A and B, B expanded: B's panel gets index 0 and TabIndex
                    ' 3, B gets index 1 and TabIndex 2, A gets index 2 and TabIndex 0. Tab order
                    ' therefore follows the visual order.
                    entry.GroupPanel.TabIndex = 2 * position + 1
                    host.Controls.SetChildIndex(entry.GroupPanel, index)
                    index += 1
                End If
                entry.Button.TabIndex = 2 * position
                host.Controls.SetChildIndex(entry.Button, index)
                index += 1
            Next position
        Finally
            host.ResumeLayout(True)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a SidebarEntry for a menu item and registers it in both maps. Only a top-level item
    ''' can take over a template button, and only one that is not already in use.
    ''' </summary>
    Private Function AddSidebarRow(ByVal host As Panel, ByVal item As ToolStripMenuItem, ByVal parent As SidebarEntry) As SidebarEntry
        Dim linked As Button = Nothing
        Dim reuse = parent Is Nothing AndAlso sidebarTemplates.TryGetValue(If(item.Name, String.Empty), linked) AndAlso Not sidebarEntries.ContainsKey(linked)
        Dim depth = If(parent Is Nothing, 0, parent.Depth + 1)
        Dim scale As Double
        If Not reuse Then
            ' Sizes scale against the designer category button height. At a height of 47, a
            ' depth-1 row is 35 high with a left padding of 18 + 12 = 30.
            scale = SideHeadCreationButton.Height / 47.0R
            linked = New Button() With {.Name = If(parent Is Nothing, "SideCategory_", "SideEntry_") & item.Name, .Dock = DockStyle.Top, .AutoEllipsis = True, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText, .UseVisualStyleBackColor = False, .ForeColor = Color.White, .BackColor = Color.Transparent, .Padding = If(depth = 0, sidebarCategoryPadding, New Padding(CInt(Math.Round((18 + (12 * depth)) * scale)), 0, sidebarCategoryPadding.Right, 0)), .Height = If(depth = 0, SideHeadCreationButton.Height, CInt(Math.Round(35.0R * scale)))}
            linked.FlatAppearance.BorderSize = 0
            linked.FlatAppearance.MouseOverBackColor = Color.FromArgb(111, 31, 74)
            linked.FlatAppearance.MouseDownBackColor = Color.FromArgb(126, 39, 84)
            host.Controls.Add(linked)
        End If
        ' The padding is saved so that RemoveSidebarRow can restore a template button it hands
        ' back.
        Dim entry = New SidebarEntry() With {.Button = linked, .Item = item, .Depth = depth, .Category = If(parent Is Nothing, linked, parent.Category), .Insets = linked.Padding}
        sidebarEntries.Add(linked, entry)
        sidebarItems.Add(item, entry)
        ' A child with no image of its own inherits its parent's icon, and a top-level item falls
        ' back to the toggle button's image.
        entry.MenuIcon = If(item.Image, If(parent Is Nothing, SideToggleButton.Image, parent.MenuIcon))
        If (parent Is Nothing) Then
            ' The template's own image is kept for restoring on removal. Tinted light and selected
            ' copies are made for the category painting.
            entry.OriginalIcon = linked.Image
            Dim baseIcon = If(entry.OriginalIcon, entry.MenuIcon)
            If (baseIcon IsNot Nothing) Then
                entry.LightIcon = TintSidebarIcon(baseIcon, Color.FromArgb(252, 239, 247))
                entry.SelectedIcon = TintSidebarIcon(baseIcon, Color.White)
            End If
            AddHandler linked.Paint, AddressOf PaintSelectedCategory
        ElseIf (entry.MenuIcon IsNot Nothing) Then
            ' Child icons are recoloured to the text colour at three quarters of the font height,
            ' so they line up with the italic command font.
            Dim glyph = Math.Max(1, CInt(Math.Round(linked.Font.Height * 0.75)))
            entry.LightIcon = TintSidebarIcon(entry.MenuIcon, linked.ForeColor, glyph)
            linked.Image = entry.LightIcon
        End If
        AddHandler linked.Click, AddressOf SidebarEntryClick
        AddHandler linked.Enter, AddressOf RevealSidebarFocus
        AddHandler linked.Paint, AddressOf PaintSidebarArrow
        AddHandler item.AvailableChanged, AddressOf SidebarItemChanged
        AddHandler item.EnabledChanged, AddressOf SidebarItemChanged
        AddHandler item.TextChanged, AddressOf SidebarItemChanged
        AddHandler item.DropDown.ItemAdded, AddressOf SidebarCollectionChanged
        AddHandler item.DropDown.ItemRemoved, AddressOf SidebarCollectionChanged
        ' Syncs the caption, tooltip and state straight away, because no change event has fired
        ' yet.
        SidebarItemChanged(item, EventArgs.Empty)
        Return entry
    End Function
    ''' <summary>
    ''' Draws the image as a flat silhouette in the given colour. The matrix zeroes the RGB
    ''' channels, adds the target colour as an offset and keeps alpha.
    ''' </summary>
    Private Shared Function TintSidebarIcon(ByVal source As Image, ByVal color As Color, Optional ByVal glyphSize As Integer = 0) As Bitmap
        Dim recolor = New Imaging.ColorMatrix() With {.Matrix00 = 0.0F, .Matrix11 = 0.0F, .Matrix22 = 0.0F, .Matrix40 = color.R / 255.0F, .Matrix41 = color.G / 255.0F, .Matrix42 = color.B / 255.0F}
        Dim placement = New Rectangle(Point.Empty, source.Size)
        Dim box = source.Size
        ' With a glyph size, the image is fitted into a centred square, and the canvas is widened
        ' to leave space before the text. Example: 32x16 at size 12 gives a 12x6 image at (0,3) on
        ' a 15x12 canvas.
        If (glyphSize > 0) Then
            Dim scale = CDbl(glyphSize) / Math.Max(source.Width, source.Height)
            placement.Size = New Size(Math.Max(1, CInt(Math.Round(source.Width * scale))), Math.Max(1, CInt(Math.Round(source.Height * scale))))
            placement.Location = New Point((glyphSize - placement.Width) \ 2, (glyphSize - placement.Height) \ 2)
            box = New Size(glyphSize + Math.Max(2, glyphSize \ 4), glyphSize)
        End If
        Dim canvas = New Bitmap(box.Width, box.Height)
        Using attrs = New Imaging.ImageAttributes()
            Using g = Graphics.FromImage(canvas)
                attrs.SetColorMatrix(recolor)
                If (glyphSize > 0) Then
                    g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    ' Mirrored edge sampling keeps the bicubic scaling from blending transparent
                    ' pixels into the glyph's border.
                    attrs.SetWrapMode(Drawing2D.WrapMode.TileFlipXY)
                End If
                g.DrawImage(source, placement, 0, 0, source.Width, source.Height, GraphicsUnit.Pixel, attrs)
            End Using
        End Using
        Return canvas
    End Function
    ''' <summary>
    ''' Menu items can raise events while the form is being torn down, when the entries may already
    ''' be gone, hence the disposal check.
    ''' </summary>
    Private Sub SidebarItemChanged(sender As Object, e As EventArgs)
        If (Disposing OrElse IsDisposed) Then Return
        Dim entry = sidebarItems(CType(sender, ToolStripMenuItem))
        entry.Caption = entry.Item.Text
        entry.Button.AccessibleName = entry.Caption
        sidebarTips.SetToolTip(entry.Button, entry.Caption)
        UpdateSidebarEntry(entry)
    End Sub
    ''' <summary>
    ''' Handles items added to or removed from the main strip or from any bound drop-down. A
    ''' drop-down change whose owner has no group panel yet is left alone, because
    ''' EnsureSidebarGroup binds the items when the group is first opened.
    ''' </summary>
    Private Sub SidebarCollectionChanged(sender As Object, e As ToolStripItemEventArgs)
        If (Disposing OrElse IsDisposed) Then Return
        Dim strip = CType(sender, ToolStrip)
        Dim childItem = TryCast(e.Item, ToolStripMenuItem)
        If (childItem Is Nothing) Then Return
        If (childItem Is DashBoardToolStripMenuItem) OrElse (childItem Is FinancialStatusDashboardToolStripMenuItem) Then UpdateDashboardAccess()
        Dim owner As SidebarEntry = Nothing
        Dim host = SideNavigationPanel
        If Not (strip Is MenuStrip1) Then
            Dim ownerItem = TryCast(CType(strip, ToolStripDropDown).OwnerItem, ToolStripMenuItem)
            If (ownerItem Is Nothing OrElse Not sidebarItems.TryGetValue(ownerItem, owner)) Then Return
            host = owner.GroupPanel
        End If
        If (host IsNot Nothing) Then
            host.SuspendLayout()
            Try
                Dim removed As SidebarEntry = Nothing
                ' The removed event arrives after the item has left the strip, so an item still
                ' mapped but no longer contained is the one removed. Rebinding afterwards adds new
                ' items and restores the order.
                If (Not strip.Items.Contains(childItem) AndAlso sidebarItems.TryGetValue(childItem, removed)) Then RemoveSidebarRow(removed)
                BindSidebarRows(host, strip, owner)
            Finally
                host.ResumeLayout(True)
            End Try
        End If
        If (owner IsNot Nothing) Then
            ' An emptied drop-down collapses its owner so that no empty group stays open.
            If (strip.Items.Count = 0) Then owner.Expanded = False
            UpdateSidebarEntry(owner)
        End If
    End Sub
    ''' <summary>
    ''' Unhooks an entry and, depth first, its children, and drops it from both maps and from the
    ''' selection. A template button is hidden and restored to its designer image and padding
    ''' instead of being disposed, so a later item with the same name can reuse it.
    ''' </summary>
    Private Sub RemoveSidebarRow(ByVal entry As SidebarEntry)
        Dim item = entry.Item
        RemoveHandler item.DropDown.ItemAdded, AddressOf SidebarCollectionChanged
        RemoveHandler item.DropDown.ItemRemoved, AddressOf SidebarCollectionChanged
        RemoveHandler item.TextChanged, AddressOf SidebarItemChanged
        RemoveHandler item.EnabledChanged, AddressOf SidebarItemChanged
        RemoveHandler item.AvailableChanged, AddressOf SidebarItemChanged
        If entry.GroupPanel IsNot Nothing Then
            entry.GroupPanel.Visible = False
            For Each child As Button In entry.GroupPanel.Controls.OfType(Of Button)().ToArray()
                RemoveSidebarRow(sidebarEntries(child))
            Next child
            entry.GroupPanel.Dispose()
        End If
        With entry.Button
            RemoveHandler .Click, AddressOf SidebarEntryClick
            RemoveHandler .Enter, AddressOf RevealSidebarFocus
            RemoveHandler .Paint, AddressOf PaintSidebarArrow
            RemoveHandler .Paint, AddressOf PaintSelectedCategory
        End With
        sidebarEntries.Remove(entry.Button)
        sidebarItems.Remove(item)
        If (selectedCommand Is entry.Button) Then selectedCommand = Nothing
        If (selectedCategory Is entry.Button) Then selectedCategory = Nothing
        If (sidebarTemplates.ContainsValue(entry.Button)) Then
            entry.Button.Visible = False
            entry.Button.Image = entry.OriginalIcon
            entry.Button.Padding = entry.Insets
        Else
            entry.Button.Dispose()
        End If
        entry.DisposeIconCopies()
    End Sub
    ''' <summary>
    ''' Builds a category's group panel on first expansion. Moving the panel to the button's current
    ''' child index pushes the button one index up, so the panel docks just below it.
    ''' </summary>
    Private Sub EnsureSidebarGroup(ByVal entry As SidebarEntry)
        If (entry.GroupPanel IsNot Nothing) Then Return
        Dim host = entry.Button.Parent
        Dim panel = New Panel() With {.Name = "SideGroup_" & entry.Item.Name, .Dock = DockStyle.Top, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Visible = False, .TabIndex = entry.Button.TabIndex + 1, .Font = sidebarCommandFont, .BackColor = Color.FromArgb(79, 14, 50)}
        entry.GroupPanel = panel
        BindSidebarRows(panel, entry.Item.DropDown, entry)
        host.Controls.Add(panel)
        host.Controls.SetChildIndex(panel, host.Controls.GetChildIndex(entry.Button))
    End Sub
    ''' <summary>
    ''' A leaf row runs its menu command, and a row with children toggles its group.
    ''' </summary>
    Private Sub SidebarEntryClick(sender As Object, e As EventArgs)
        Dim entry = sidebarEntries(DirectCast(sender, Button))
        If (Not entry.Item.Available OrElse Not entry.Item.Enabled) Then Return
        Dim direct = entry.Item.DropDownItems.Count = 0
        If Not direct AndAlso Not entry.Expanded AndAlso Not entry.Item.HasDropDownItems Then Return
        ' A transaction command collapses the sidebar to compact mode before the command runs.
        If direct AndAlso entry.Category Is SideTransactionsButton Then
            selectedCategory = entry.Category
            selectedCommand = entry.Button
            CollapseSidebarForTransaction()
            entry.Item.PerformClick()
            Return
        End If
        ' The previous selection and mode are captured so that only the buttons whose look changed
        ' are repainted, unless the compact mode flipped.
        Dim category = selectedCategory
        Dim command = selectedCommand
        Dim compact = sidebarCompact
        Dim holder = entry.Button.Parent
        holder.SuspendLayout()
        Try
            selectedCategory = entry.Category
            If direct Then
                selectedCommand = entry.Button
            Else
                EnsureSidebarGroup(entry)
                ' In compact mode a click always expands the group and leaves compact mode.
                ' Otherwise it toggles the group.
                entry.Expanded = (sidebarCompact OrElse Not entry.Expanded)
                sidebarCompact = False
            End If
            If (sidebarCompact <> compact) Then
                RefreshSidebar()
            Else
                ' The slots that did not change are set to Nothing and Distinct removes
                ' duplicates, so each affected button is updated once. The home button has no
                ' entry and is only repainted.
                For Each affected In New Button() {entry.Button, If(category Is selectedCategory, Nothing, category), If(category Is selectedCategory, Nothing, selectedCategory), If(command Is selectedCommand, Nothing, command)}.Distinct()
                    If affected Is SideHomeButton Then
                        affected.Invalidate()
                    ElseIf affected IsNot Nothing Then
                        UpdateSidebarEntry(sidebarEntries(affected))
                    End If
                Next affected
            End If
        Finally
            holder.ResumeLayout(True)
        End Try
        If (sidebarCompact <> compact) Then FitOpenTransaction()
        ' The command runs after layout has resumed, so it sees the sidebar in its final state.
        If direct Then entry.Item.PerformClick()
    End Sub
    ''' <summary>
    ''' Does nothing in classic navigation, in compact mode already or when the sidebar is hidden.
    ''' The tooltips are switched off during the change and always switched back on.
    ''' </summary>
    Private Sub CollapseSidebarForTransaction()
        If (classicNavigation OrElse sidebarCompact OrElse Not SideMenuePannel.Visible) Then Return
        sidebarTips.Active = False
        Try
            SuspendLayout()
            Try
                sidebarCompact = True
                RefreshSidebar()
            Finally
                ResumeLayout(True)
            End Try
            FitOpenTransaction()
            SideMenuePannel.Refresh()
            ' Forces an immediate repaint of the MDI area. Single throws unless the form has
            ' exactly one MdiClient.
            Controls.OfType(Of MdiClient)().Single().Update()
        Finally
            sidebarTips.Active = True
        End Try
    End Sub
    Private Sub ToggleSidebar(sender As Object, e As EventArgs) Handles SideToggleButton.Click
        sidebarCompact = Not sidebarCompact
        RefreshSidebar()
        FitOpenTransaction()
    End Sub
    ''' <summary>
    ''' Any change to the whole menu's enabled state rebuilds the sidebar.
    ''' </summary>
    Private Sub SidebarMenuEnabledChanged(sender As Object, e As EventArgs)
        RefreshSidebar()
    End Sub
End Class
End Namespace
