Imports ComponentFactory.Krypton.Toolkit
Partial Public Class frmMain
    Inherits KryptonForm
    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        ' ThemeDEV
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedNormal.Border.Color1 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedNormal.Border.Color2 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.Color1 = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.Color2 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.ColorStyle = CType(49, PaletteColorStyle)
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedPressed.Border.Color1 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedPressed.Border.Color2 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedPressed.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color1 = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color2 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.ColorStyle = CType(49, PaletteColorStyle)
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedTracking.Border.Color1 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedTracking.Border.Color2 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedTracking.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonCommon.StateCommon.Back.ColorStyle = CType(10, PaletteColorStyle)
        ThemeDEV.ButtonStyles.ButtonCommon.StateCommon.Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCommon.Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonCommon.StateDisabled.Back.Color1 = Color.White
        ThemeDEV.ButtonStyles.ButtonCommon.StateDisabled.Back.Color2 = Color.FromArgb(CInt((CByte(248))), CInt((CByte(248))), CInt((CByte(248))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateNormal.Back.Color1 = Color.White
        ThemeDEV.ButtonStyles.ButtonCommon.StateNormal.Back.Color2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.ButtonStyles.ButtonCommon.StatePressed.Back.Color1 = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        ThemeDEV.ButtonStyles.ButtonCommon.StatePressed.Back.Color2 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.ButtonStyles.ButtonCommon.StatePressed.Back.ColorStyle = CType(49, PaletteColorStyle)
        ThemeDEV.ButtonStyles.ButtonCommon.StatePressed.Border.Color1 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StatePressed.Border.Color2 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ButtonStyles.ButtonCommon.StatePressed.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonCommon.StateTracking.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateTracking.Back.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateTracking.Border.Color1 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateTracking.Border.Color2 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.ButtonStyles.ButtonCommon.StateTracking.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonForm.StateCommon.Back.ColorStyle = CType(48, PaletteColorStyle)
        ThemeDEV.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.Draw = InheritBool.[False]
        ThemeDEV.ButtonStyles.ButtonListItem.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonListItem.StateCommon.Border.Rounding = 0
        ThemeDEV.ButtonStyles.ButtonNavigatorMini.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonNavigatorMini.StateCommon.Border.Rounding = 0
        ThemeDEV.ButtonStyles.ButtonNavigatorStack.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ButtonStyles.ButtonNavigatorStack.StateCommon.Border.Rounding = 0
        DirectCast(ThemeDEV.ContextMenu.StateHighlight.ItemHighlight, PaletteDouble).Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        DirectCast(ThemeDEV.ContextMenu.StateHighlight.ItemHighlight, PaletteDouble).Back.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        DirectCast(ThemeDEV.ContextMenu.StateHighlight.ItemHighlight, PaletteDouble).Back.ColorStyle = CType(28, PaletteColorStyle)
        DirectCast(ThemeDEV.ContextMenu.StateHighlight.ItemHighlight, PaletteDouble).Border.Color1 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        DirectCast(ThemeDEV.ContextMenu.StateHighlight.ItemHighlight, PaletteDouble).Border.Color2 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        DirectCast(ThemeDEV.ContextMenu.StateHighlight.ItemHighlight, PaletteDouble).Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.ControlStyles.ControlCommon.StateCommon.Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.ControlStyles.ControlCommon.StateCommon.Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.ControlStyles.ControlCommon.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StateCommon.Background.Color1 = Color.White
        ThemeDEV.GridStyles.GridCommon.StateCommon.Background.Color2 = Color.White
        ThemeDEV.GridStyles.GridCommon.StateCommon.BackStyle = CType(40, PaletteBackStyle)
        ThemeDEV.GridStyles.GridCommon.StateCommon.DataCell.Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.DataCell.Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.DataCell.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderColumn.Back.Color1 = Color.White
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderColumn.Back.Color2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderColumn.Back.ColorStyle = CType(10, PaletteColorStyle)
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderColumn.Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderColumn.Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderColumn.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderRow.Back.Color1 = Color.White
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderRow.Back.Color2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderRow.Back.ColorStyle = CType(10, PaletteColorStyle)
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderRow.Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderRow.Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.GridStyles.GridCommon.StateCommon.HeaderRow.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderColumn.Back.Color1 = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderColumn.Back.Color2 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderColumn.Back.ColorStyle = CType(49, PaletteColorStyle)
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderColumn.Border.Color1 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderColumn.Border.Color2 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderColumn.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderRow.Back.Color1 = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderRow.Back.Color2 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderRow.Back.ColorStyle = CType(49, PaletteColorStyle)
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderRow.Border.Color1 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderRow.Border.Color2 = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.GridStyles.GridCommon.StatePressed.HeaderRow.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StateSelected.DataCell.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.GridStyles.GridCommon.StateSelected.DataCell.Back.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.GridStyles.GridCommon.StateSelected.DataCell.Back.ColorStyle = CType(10, PaletteColorStyle)
        ThemeDEV.GridStyles.GridCommon.StateSelected.DataCell.Border.Color1 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StateSelected.DataCell.Border.Color2 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StateSelected.DataCell.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderColumn.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderColumn.Back.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderColumn.Border.Color1 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderColumn.Border.Color2 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderColumn.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderRow.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderRow.Back.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderRow.Border.Color1 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderRow.Border.Color2 = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.GridStyles.GridCommon.StateTracking.HeaderRow.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.GridStyles.GridList.StateSelected.DataCell.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.GridStyles.GridList.StateSelected.DataCell.Back.Color2 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        DirectCast(ThemeDEV.HeaderStyles.HeaderCommon.StateCommon, PaletteTripleRedirect).Back.Color1 = Color.White
        DirectCast(ThemeDEV.HeaderStyles.HeaderCommon.StateCommon, PaletteTripleRedirect).Back.Color2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        DirectCast(ThemeDEV.HeaderStyles.HeaderCommon.StateCommon, PaletteTripleRedirect).Back.ColorStyle = CType(10, PaletteColorStyle)
        DirectCast(ThemeDEV.HeaderStyles.HeaderCommon.StateCommon, PaletteTripleRedirect).Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        DirectCast(ThemeDEV.HeaderStyles.HeaderCommon.StateCommon, PaletteTripleRedirect).Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        DirectCast(ThemeDEV.HeaderStyles.HeaderCommon.StateCommon, PaletteTripleRedirect).Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.InputControlStyles.InputControlCommon.StateCommon.Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.InputControlStyles.InputControlCommon.StateCommon.Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.InputControlStyles.InputControlCommon.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.PanelStyles.PanelCommon.StateCommon.Color1 = Color.White
        ThemeDEV.PanelStyles.PanelCommon.StateCommon.Color2 = Color.White
        ThemeDEV.Ribbon.RibbonAppButton.StatePressed.BackColor1 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonAppButton.StatePressed.BackColor2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonAppButton.StatePressed.BackColor3 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.Ribbon.RibbonAppButton.StatePressed.BackColor4 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.Ribbon.RibbonAppButton.StatePressed.BackColor5 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.Ribbon.RibbonAppButton.StateTracking.BackColor1 = Color.White
        ThemeDEV.Ribbon.RibbonAppButton.StateTracking.BackColor2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonAppButton.StateTracking.BackColor3 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonAppButton.StateTracking.BackColor4 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.Ribbon.RibbonAppButton.StateTracking.BackColor5 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonAppMenuDocs.BackColor1 = Color.FromArgb(CInt((CByte(248))), CInt((CByte(248))), CInt((CByte(248))))
        ThemeDEV.Ribbon.RibbonAppMenuInner.BackColor1 = Color.FromArgb(CInt((CByte(248))), CInt((CByte(248))), CInt((CByte(248))))
        ThemeDEV.Ribbon.RibbonAppMenuInner.BackColor2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonAppMenuInner.BackColor3 = Color.FromArgb(CInt((CByte(248))), CInt((CByte(248))), CInt((CByte(248))))
        ThemeDEV.Ribbon.RibbonAppMenuInner.BackColor4 = Color.FromArgb(CInt((CByte(248))), CInt((CByte(248))), CInt((CByte(248))))
        ThemeDEV.Ribbon.RibbonAppMenuInner.BackColor5 = Color.FromArgb(CInt((CByte(248))), CInt((CByte(248))), CInt((CByte(248))))
        ThemeDEV.Ribbon.RibbonAppMenuOuter.BackColor1 = Color.White
        ThemeDEV.Ribbon.RibbonAppMenuOuter.BackColor2 = Color.WhiteSmoke
        ThemeDEV.Ribbon.RibbonAppMenuOuter.BackColor3 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGalleryBack.BackColor1 = Color.White
        ThemeDEV.Ribbon.RibbonGalleryBack.BackColor2 = Color.White
        ThemeDEV.Ribbon.RibbonGalleryBack.BackColor3 = Color.White
        ThemeDEV.Ribbon.RibbonGalleryBack.BackColor4 = Color.White
        ThemeDEV.Ribbon.RibbonGalleryBack.BackColor5 = Color.White
        ThemeDEV.Ribbon.RibbonGalleryBorder.BackColor1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGalleryBorder.BackColor2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGalleryBorder.BackColor3 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGalleryBorder.BackColor4 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGalleryBorder.BackColor5 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGeneral.DisabledDark = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGeneral.GroupDialogDark = Color.DarkGray
        ThemeDEV.Ribbon.RibbonGroupArea.StateCommon.BackColor1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.Ribbon.RibbonGroupArea.StateCommon.BackColor2 = Color.White
        ThemeDEV.Ribbon.RibbonGroupArea.StateCommon.BackColor3 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupArea.StateCommon.BackColor4 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupArea.StateCommon.BackColor5 = Color.White
        ThemeDEV.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor1 = Color.White
        ThemeDEV.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor3 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor4 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor5 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor1 = Color.FromArgb(CInt((CByte(235))), CInt((CByte(235))), CInt((CByte(235))))
        ThemeDEV.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor2 = Color.Silver
        ThemeDEV.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor1 = Color.FromArgb(CInt((CByte(235))), CInt((CByte(235))), CInt((CByte(235))))
        ThemeDEV.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor2 = Color.Silver
        ThemeDEV.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor1 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor2 = Color.White
        ThemeDEV.Ribbon.RibbonTab.StateCheckedNormal.BackColor1 = Color.LightGray
        ThemeDEV.Ribbon.RibbonTab.StateCheckedNormal.BackColor2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        ThemeDEV.Ribbon.RibbonTab.StateCheckedNormal.BackColor3 = Color.White
        ThemeDEV.Ribbon.RibbonTab.StateCheckedNormal.BackColor4 = Color.White
        ThemeDEV.Ribbon.RibbonTab.StateCheckedNormal.BackColor5 = Color.White
        ThemeDEV.Ribbon.RibbonTab.StateCheckedTracking.BackColor1 = Color.White
        ThemeDEV.Ribbon.RibbonTab.StateCheckedTracking.BackColor2 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.Ribbon.RibbonTab.StateCheckedTracking.BackColor3 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateCheckedTracking.BackColor4 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateCheckedTracking.BackColor5 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateTracking.BackColor1 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateTracking.BackColor2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateTracking.BackColor3 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateTracking.BackColor4 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.Ribbon.RibbonTab.StateTracking.BackColor5 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateCommon, PaletteDoubleRedirect).Back.Color1 = Color.White
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateCommon, PaletteDoubleRedirect).Back.Color2 = Color.FromArgb(CInt((CByte(241))), CInt((CByte(242))), CInt((CByte(244))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateCommon, PaletteDoubleRedirect).Back.ColorStyle = CType(10, PaletteColorStyle)
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateCommon, PaletteDoubleRedirect).Border.Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateCommon, PaletteDoubleRedirect).Border.Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateCommon, PaletteDoubleRedirect).Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StatePressed, PaletteDouble).Back.Color1 = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StatePressed, PaletteDouble).Back.Color2 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateTracking, PaletteDouble).Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        DirectCast(ThemeDEV.SeparatorStyles.SeparatorCommon.StateTracking, PaletteDouble).Back.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        DirectCast(ThemeDEV.TabStyles.TabCommon.StateCommon.Border, PaletteBorder).Color1 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        DirectCast(ThemeDEV.TabStyles.TabCommon.StateCommon.Border, PaletteBorder).Color2 = Color.FromArgb(CInt((CByte(213))), CInt((CByte(213))), CInt((CByte(213))))
        ThemeDEV.TabStyles.TabCommon.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemeDEV.TabStyles.TabHighProfile.StateNormal.Back.Color1 = Color.White
        ThemeDEV.TabStyles.TabHighProfile.StateNormal.Back.Color2 = Color.White
        ThemeDEV.TabStyles.TabHighProfile.StatePressed.Back.Color1 = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.TabStyles.TabHighProfile.StateSelected.Back.Color1 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.TabStyles.TabHighProfile.StateTracking.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.TabStyles.TabHighProfile.StateTracking.Back.Color2 = Color.White
        ThemeDEV.TabStyles.TabOneNote.StateNormal.Back.Color1 = Color.White
        ThemeDEV.TabStyles.TabOneNote.StateNormal.Back.Color2 = Color.White
        ThemeDEV.TabStyles.TabOneNote.StatePressed.Back.Color2 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.TabStyles.TabOneNote.StateSelected.Back.Color2 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.TabStyles.TabOneNote.StateTracking.Back.Color2 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.TabStyles.TabStandardProfile.StateTracking.Back.Color1 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.TabStyles.TabStandardProfile.StateTracking.Back.ColorStyle = CType(20, PaletteColorStyle)
        ThemeDEV.ToolMenuStatus.Button.ButtonCheckedGradientBegin = Color.Red
        ThemeDEV.ToolMenuStatus.Button.ButtonCheckedGradientEnd = Color.Lime
        ThemeDEV.ToolMenuStatus.Button.ButtonCheckedGradientMiddle = Color.Blue
        ThemeDEV.ToolMenuStatus.Button.ButtonCheckedHighlight = Color.Yellow
        ThemeDEV.ToolMenuStatus.Button.ButtonPressedBorder = Color.FromArgb(CInt((CByte(147))), CInt((CByte(201))), CInt((CByte(227))))
        ThemeDEV.ToolMenuStatus.Button.ButtonPressedGradientBegin = Color.FromArgb(CInt((CByte(188))), CInt((CByte(228))), CInt((CByte(249))))
        ThemeDEV.ToolMenuStatus.Button.ButtonPressedGradientEnd = Color.FromArgb(CInt((CByte(139))), CInt((CByte(210))), CInt((CByte(245))))
        ThemeDEV.ToolMenuStatus.Button.ButtonPressedGradientMiddle = Color.Blue
        ThemeDEV.ToolMenuStatus.Button.ButtonPressedHighlight = Color.Pink
        ThemeDEV.ToolMenuStatus.Button.ButtonPressedHighlightBorder = Color.Fuchsia
        ThemeDEV.ToolMenuStatus.Button.ButtonSelectedBorder = Color.FromArgb(CInt((CByte(150))), CInt((CByte(217))), CInt((CByte(249))))
        ThemeDEV.ToolMenuStatus.Button.ButtonSelectedGradientBegin = Color.FromArgb(CInt((CByte(227))), CInt((CByte(247))), CInt((CByte(255))))
        ThemeDEV.ToolMenuStatus.Button.ButtonSelectedGradientEnd = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.ToolMenuStatus.Button.ButtonSelectedGradientMiddle = Color.DodgerBlue
        ThemeDEV.ToolMenuStatus.Button.ButtonSelectedHighlight = Color.LimeGreen
        ThemeDEV.ToolMenuStatus.Button.ButtonSelectedHighlightBorder = Color.FromArgb(CInt((CByte(255))), CInt((CByte(128))), CInt((CByte(255))))
        ThemeDEV.ToolMenuStatus.Button.CheckBackground = Color.FromArgb(CInt((CByte(183))), CInt((CByte(231))), CInt((CByte(251))))
        ThemeDEV.ToolMenuStatus.Button.CheckPressedBackground = Color.LimeGreen
        ThemeDEV.ToolMenuStatus.Button.CheckSelectedBackground = Color.LimeGreen
        ThemeDEV.ToolMenuStatus.Button.OverflowButtonGradientBegin = Color.Gainsboro
        ThemeDEV.ToolMenuStatus.Button.OverflowButtonGradientEnd = Color.Silver
        ThemeDEV.ToolMenuStatus.Button.OverflowButtonGradientMiddle = Color.Silver
        ThemeDEV.ToolMenuStatus.Grip.GripDark = Color.White
        ThemeDEV.ToolMenuStatus.Grip.GripLight = Color.Silver
        ThemeDEV.ToolMenuStatus.MenuStrip.MenuStripGradientBegin = Color.White
        ThemeDEV.ToolMenuStatus.MenuStrip.MenuStripGradientEnd = Color.White
        ThemeDEV.ToolMenuStatus.Rafting.RaftingContainerGradientBegin = Color.White
        ThemeDEV.ToolMenuStatus.Rafting.RaftingContainerGradientEnd = Color.White
        ThemeDEV.ToolMenuStatus.Separator.SeparatorDark = Color.White
        ThemeDEV.ToolMenuStatus.Separator.SeparatorLight = Color.LightGray
        ThemeDEV.ToolMenuStatus.StatusStrip.StatusStripGradientBegin = Color.White
        ThemeDEV.ToolMenuStatus.StatusStrip.StatusStripGradientEnd = Color.FromArgb(CInt((CByte(221))), CInt((CByte(222))), CInt((CByte(224))))
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripBorder = Color.Silver
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripContentPanelGradientBegin = Color.White
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripContentPanelGradientEnd = Color.White
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripGradientBegin = Color.White
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripGradientEnd = Color.FromArgb(CInt((CByte(221))), CInt((CByte(222))), CInt((CByte(224))))
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripGradientMiddle = Color.FromArgb(CInt((CByte(221))), CInt((CByte(222))), CInt((CByte(224))))
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripPanelGradientBegin = Color.White
        ThemeDEV.ToolMenuStatus.ToolStrip.ToolStripPanelGradientEnd = Color.White
        ' ThemePurple
        ThemePurple.AllowFormChrome = InheritBool.[True]
        ThemePurple.ButtonSpecs.ArrowDown.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.ArrowDown, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.ArrowDown, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.ArrowDown, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.ArrowLeft.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.ArrowLeft, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.ArrowLeft, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.ArrowLeft, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.ArrowRight.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.ArrowRight, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.ArrowRight, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.ArrowRight, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.ArrowUp.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.ArrowUp, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.ArrowUp, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.ArrowUp, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.Close.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.Close, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.Close, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.Close, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.Context.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.Context, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.Context, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.Context, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.DropDown.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.DropDown, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.DropDown, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.DropDown, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        DirectCast(ThemePurple.ButtonSpecs.FormClose, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.FormClose, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.FormClose, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        DirectCast(ThemePurple.ButtonSpecs.FormMax, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.FormMax, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.FormMax, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        DirectCast(ThemePurple.ButtonSpecs.FormMin, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.FormMin, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.FormMin, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        DirectCast(ThemePurple.ButtonSpecs.FormRestore, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.FormRestore, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.FormRestore, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        DirectCast(ThemePurple.ButtonSpecs.Generic, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.Generic, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.Auto
        DirectCast(ThemePurple.ButtonSpecs.Generic, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonSpecs.Next.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.Next, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.Next, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.Auto
        DirectCast(ThemePurple.ButtonSpecs.Next, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        DirectCast(ThemePurple.ButtonSpecs.PendantClose, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.PendantClose, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.PendantClose, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        DirectCast(ThemePurple.ButtonSpecs.PendantMin, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.PendantMin, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.PendantMin, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        DirectCast(ThemePurple.ButtonSpecs.PendantRestore, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.PendantRestore, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.FixedTop
        DirectCast(ThemePurple.ButtonSpecs.PendantRestore, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.Form
        ThemePurple.ButtonSpecs.Previous.ColorMap = Color.Black
        DirectCast(ThemePurple.ButtonSpecs.Previous, KryptonPaletteButtonSpecBase).Edge = PaletteRelativeEdgeAlign.Far
        DirectCast(ThemePurple.ButtonSpecs.Previous, KryptonPaletteButtonSpecBase).Orientation = PaletteButtonOrientation.Auto
        DirectCast(ThemePurple.ButtonSpecs.Previous, KryptonPaletteButtonSpecBase).Style = PaletteButtonStyle.ButtonSpec
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideDefault.Back.Color1 = Color.FromArgb(CInt((CByte(170))), CInt((CByte(95))), CInt((CByte(217))))
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideDefault.Back.Color2 = Color.FromArgb(CInt((CByte(171))), CInt((CByte(139))), CInt((CByte(249))))
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideDefault.Border.Color1 = Color.FromArgb(CInt((CByte(138))), CInt((CByte(103))), CInt((CByte(156))))
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideDefault.Border.ColorStyle = CType(2, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideDefault.Content.ShortText.Color1 = Color.FromArgb(CInt((CByte(87))), CInt((CByte(20))), CInt((CByte(97))))
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideFocus.Content.DrawFocus = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.OverrideFocus.Content.ShortText.Color1 = Color.FromArgb(CInt((CByte(87))), CInt((CByte(20))), CInt((CByte(97))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.Color1 = Color.FromArgb(CInt((CByte(83))), CInt((CByte(244))), CInt((CByte(43))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.Color2 = Color.FromArgb(CInt((CByte(100))), CInt((CByte(246))), CInt((CByte(107))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.ColorStyle = CType(40, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.Draw = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.GraphicsHint = PaletteGraphicsHint.None
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Back.ImageStyle = PaletteImageStyle.Tile
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.Color1 = Color.FromArgb(CInt((CByte(84))), CInt((CByte(122))), CInt((CByte(78))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.Color2 = Color.FromArgb(CInt((CByte(119))), CInt((CByte(247))), CInt((CByte(108))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.ColorStyle = CType(13, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.Draw = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.GraphicsHint = PaletteGraphicsHint.AntiAlias
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.ImageStyle = PaletteImageStyle.Tile
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.Rounding = 2
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Border.Width = 1
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.AdjacentGap = 1
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.Draw = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.DrawFocus = InheritBool.[False]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.Image.Effect = PaletteImageEffect.Normal
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.Image.ImageH = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.Image.ImageV = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.Color1 = Color.Black
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.Color2 = Color.Black
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.ColorStyle = CType(2, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.Font = New Font("Segoe UI", 8.25F)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.Hint = PaletteTextHint.ClearTypeGridFit
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.ImageStyle = PaletteImageStyle.TileFlipXY
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.MultiLine = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.MultiLineH = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.Prefix = PaletteTextHotkeyPrefix.Show
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.TextH = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.TextV = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.LongText.Trim = PaletteTextTrim.EllipsisCharacter
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.Padding = New System.Windows.Forms.Padding(1)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.Color1 = Color.Black
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.Color2 = Color.Black
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.ColorStyle = CType(2, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.Font = New Font("Segoe UI", 8.25F)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.Hint = PaletteTextHint.ClearTypeGridFit
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.ImageStyle = PaletteImageStyle.TileFlipXY
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.MultiLine = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.MultiLineH = PaletteRelativeAlign.Near
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.Prefix = PaletteTextHotkeyPrefix.Show
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.TextH = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.TextV = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedNormal.Content.ShortText.Trim = PaletteTextTrim.EllipsisCharacter
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.Color1 = Color.FromArgb(CInt((CByte(163))), CInt((CByte(97))), CInt((CByte(178))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.Color2 = Color.FromArgb(CInt((CByte(227))), CInt((CByte(147))), CInt((CByte(247))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.ColorStyle = CType(39, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.Draw = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.GraphicsHint = PaletteGraphicsHint.None
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Back.ImageStyle = PaletteImageStyle.Tile
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.Color1 = Color.FromArgb(CInt((CByte(140))), CInt((CByte(119))), CInt((CByte(147))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.Color2 = Color.FromArgb(CInt((CByte(183))), CInt((CByte(155))), CInt((CByte(195))))
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.ColorStyle = CType(13, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.Draw = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
                    Or PaletteDrawBorders.Left) _
                    Or PaletteDrawBorders.Right), PaletteDrawBorders)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.GraphicsHint = PaletteGraphicsHint.AntiAlias
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.ImageStyle = PaletteImageStyle.Tile
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.Rounding = 2
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Border.Width = 1
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.AdjacentGap = 1
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.Draw = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.DrawFocus = InheritBool.[False]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.Image.Effect = PaletteImageEffect.Normal
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.Image.ImageH = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.Image.ImageV = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.Color1 = Color.Black
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.Color2 = Color.Black
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.ColorAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.ColorAngle = 90.0F
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.ColorStyle = CType(2, PaletteColorStyle)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.Font = New Font("Segoe UI", 8.25F)
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.Hint = PaletteTextHint.ClearTypeGridFit
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.ImageAlign = PaletteRectangleAlign.Local
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.ImageStyle = PaletteImageStyle.TileFlipXY
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.MultiLine = InheritBool.[True]
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.MultiLineH = PaletteRelativeAlign.Center
        ThemePurple.ButtonStyles.ButtonAlternate.StateCheckedPressed.Content.LongText.Prefix = PaletteTextHotkeyPrefix.Show
    End Sub
End Class
