' Stand-in for sevSoft.OutBar (navigation bar control of frmMain and frmEinstellungen): a header button per group, the selected group shows its items (icon and caption).
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.sevSoft

    Public Class OutBar
        Inherits UserControl

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)

        ' Eigenschaften, die die Designer setzen
        Public Property BackColorFrom As Color = SystemColors.Control
        Public Property BackColorTo As Color = SystemColors.Control
        Public Property GroupBackColorGradientStyle As Drawing2D.LinearGradientMode
        Public Property GroupBorderColor As Color = SystemColors.ControlDark
        Public Property GroupBorderStyle As System.Windows.Forms.BorderStyle
        Public Property GroupFont As Font
        Public Property GroupStartUp As Integer = 1          ' 1 = erste Gruppe
        Public Property GroupTextAlignment As GroupItem.TextAlignment = GroupItem.TextAlignment.Center
        Public Property ItemBackColorGradientStyle As Drawing2D.LinearGradientMode
        Public Property ItemBorderStyle As MenuItem.BorderStyle
        Public Property ItemDistance As Integer = 8
        Public Property ItemSize As Size = New Size(64, 64)
        Public Property LoadDefaults As Boolean
        Public Property ToolTipAutoPopDelay As Integer

        Public ReadOnly Property GroupItems As GroupItemCollection
        Private Gewaehlt As GroupItem

        Public Sub New()
            GroupItems = New GroupItemCollection(Me)
        End Sub

        Public Sub BeginUpdate()
            SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            ResumeLayout(True)
        End Sub

        Private Sub Gruppe_waehlen(ByVal g As GroupItem)
            Gewaehlt = g
            PerformLayout()
        End Sub

        ' Kopfzeilen bis zur gewählten Gruppe oben, die übrigen unten, dazwischen die Einträge der gewählten Gruppe
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If GroupItems Is Nothing OrElse GroupItems.Count = 0 Then Return
            If Gewaehlt Is Nothing Then Gewaehlt = GroupItems(Math.Max(0, Math.Min(GroupStartUp - 1, GroupItems.Count - 1)))
            Dim h As Integer = Gewaehlt.Kopf.Font.Height + 14, y As Integer = 0
            ' Nur der im Formular sichtbare Teil zählt, damit alle Kopfzeilen erreichbar bleiben.
            Dim hoehe As Integer = If(Parent Is Nothing, ClientSize.Height, Math.Min(ClientSize.Height, Parent.ClientSize.Height - Top))
            Dim frei As Integer = Math.Max(0, hoehe - GroupItems.Count * h)
            For Each g As GroupItem In GroupItems
                g.Kopf.SetBounds(0, y, ClientSize.Width, h)
                y += h
                g.Liste.Visible = g Is Gewaehlt
                If g Is Gewaehlt Then
                    g.Liste.SetBounds(0, y, ClientSize.Width, frei)
                    y += frei
                    For Each m As MenuItem In g.MenuItems
                        m.Knopf.Width = ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 4
                    Next
                End If
            Next
        End Sub

        Public Class ItemClickEventArgs
            Inherits EventArgs
            Public ReadOnly Property GroupKey As String
            Public ReadOnly Property Key As String
            Public Sub New(ByVal groupKey As String, ByVal key As String)
                Me.GroupKey = groupKey
                Me.Key = key
            End Sub
        End Class

        Public Class GroupItemCollection
            Inherits KeyedCollection(Of String, GroupItem)
            Private ReadOnly Bar As OutBar
            Friend Sub New(ByVal bar As OutBar)
                Me.Bar = bar
            End Sub
            Protected Overrides Function GetKeyForItem(ByVal item As GroupItem) As String
                Return item.Key
            End Function
            Public Overloads Function Add(ByVal key As String, ByVal text As String) As GroupItem
                Add(New GroupItem(Bar, key, text))
                Return Me(key)
            End Function
        End Class

        Public Class MenuItemCollection
            Inherits KeyedCollection(Of String, MenuItem)
            Private ReadOnly Bar As OutBar, Gruppe As GroupItem
            Friend Sub New(ByVal bar As OutBar, ByVal gruppe As GroupItem)
                Me.Bar = bar
                Me.Gruppe = gruppe
            End Sub
            Protected Overrides Function GetKeyForItem(ByVal item As MenuItem) As String
                Return item.Key
            End Function
            Public Overloads Function Add(ByVal key As String, ByVal text As String, ByVal image As Image) As MenuItem
                Add(New MenuItem(Bar, Gruppe, key, text, image))
                Return Me(key)
            End Function
        End Class

        Public Class GroupItem
            Public Enum TextAlignment
                Near
                Center
                Far
            End Enum
            Public ReadOnly Property Key As String
            Public ReadOnly Property MenuItems As MenuItemCollection
            Friend ReadOnly Kopf As New Button, Liste As New FlowLayoutPanel

            Friend Sub New(ByVal bar As OutBar, ByVal key As String, ByVal text As String)
                Me.Key = key
                MenuItems = New MenuItemCollection(bar, Me)
                Kopf.Text = text
                Kopf.Font = If(bar.GroupFont, bar.Font)
                Kopf.TextAlign = If(bar.GroupTextAlignment = TextAlignment.Near, ContentAlignment.MiddleLeft, If(bar.GroupTextAlignment = TextAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleCenter))
                Liste.FlowDirection = FlowDirection.TopDown
                Liste.WrapContents = False
                Liste.AutoScroll = True
                Liste.BackColor = bar.BackColorFrom
                Liste.Visible = False
                AddHandler Kopf.Click, Sub() bar.Gruppe_waehlen(Me)
                bar.Controls.Add(Kopf)
                bar.Controls.Add(Liste)
            End Sub

            Public Property Text As String
                Get
                    Return Kopf.Text
                End Get
                Set(ByVal value As String)
                    Kopf.Text = value
                End Set
            End Property

            Public Property Enabled As Boolean
                Get
                    Return Kopf.Enabled
                End Get
                Set(ByVal value As Boolean)
                    Kopf.Enabled = value
                    Liste.Enabled = value
                End Set
            End Property
        End Class

        Public Class MenuItem
            Public Enum BorderStyle
                None
                FixedSingle
                Fixed3D
            End Enum
            Public ReadOnly Property Key As String
            Friend ReadOnly Knopf As New Button
            Private Sichtbar As Boolean = True

            Friend Sub New(ByVal bar As OutBar, ByVal gruppe As GroupItem, ByVal key As String, ByVal text As String, ByVal image As Image)
                Me.Key = key
                Knopf.Text = text
                Knopf.Font = bar.Font
                If image IsNot Nothing Then Knopf.Image = New Bitmap(image, 48, 48)
                Knopf.TextImageRelation = TextImageRelation.ImageAboveText
                Knopf.FlatStyle = FlatStyle.Flat
                Knopf.FlatAppearance.BorderSize = 0
                Knopf.Size = New Size(bar.ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 4, 56 + bar.Font.Height)
                Knopf.Margin = New Padding(0, bar.ItemDistance \ 2, 0, bar.ItemDistance \ 2)
                AddHandler Knopf.Click, Sub() bar.RaiseItemClick(gruppe.Key, key)
                gruppe.Liste.Controls.Add(Knopf)
            End Sub

            Public Property Text As String
                Get
                    Return Knopf.Text
                End Get
                Set(ByVal value As String)
                    Knopf.Text = value
                End Set
            End Property

            Public Property Visible As Boolean
                Get
                    Return Sichtbar
                End Get
                Set(ByVal value As Boolean)
                    Sichtbar = value
                    Knopf.Visible = value
                End Set
            End Property
        End Class

        Friend Sub RaiseItemClick(ByVal groupKey As String, ByVal key As String)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(groupKey, key))
        End Sub

    End Class

End Namespace
