Partial Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmDbDesigner))
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem1 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem2 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem4 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem5 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem6 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem7 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem8 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem9 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem10 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem11 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem12 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem13 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem14 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem15 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem16 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem17 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem18 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem19 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem20 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem21 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem22 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem23 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem24 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem25 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem26 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem27 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem28 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem29 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem30 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem31 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem32 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem33 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem34 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem35 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem36 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem37 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem38 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem39 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem40 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem41 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem42 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem43 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem44 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem45 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem46 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem47 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem48 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem49 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem50 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem51 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItemGroup3 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem52 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem53 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem54 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem55 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem56 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem57 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem58 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem59 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItemGroup4 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem60 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartInsideHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartInsideHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartInsideHorizontalLegendGalleryGroup()
        Dim ChartLegendInsideTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftHorizontalGalleryItem()
        Dim ChartLegendInsideTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterHorizontalGalleryItem()
        Dim ChartLegendInsideTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightHorizontalGalleryItem()
        Dim ChartLegendInsideBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftHorizontalGalleryItem()
        Dim ChartLegendInsideBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterHorizontalGalleryItem()
        Dim ChartLegendInsideBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightHorizontalGalleryItem()
        Dim ChartInsideVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartInsideVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartInsideVerticalLegendGalleryGroup()
        Dim ChartLegendInsideTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftVerticalGalleryItem()
        Dim ChartLegendInsideTopCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterVerticalGalleryItem()
        Dim ChartLegendInsideTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightVerticalGalleryItem()
        Dim ChartLegendInsideBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftVerticalGalleryItem()
        Dim ChartLegendInsideBottomCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterVerticalGalleryItem()
        Dim ChartLegendInsideBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightVerticalGalleryItem()
        Dim ChartOutsideHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartOutsideHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartOutsideHorizontalLegendGalleryGroup()
        Dim ChartLegendOutsideTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftHorizontalGalleryItem()
        Dim ChartLegendOutsideTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopCenterHorizontalGalleryItem()
        Dim ChartLegendOutsideTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightHorizontalGalleryItem()
        Dim ChartLegendOutsideBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftHorizontalGalleryItem()
        Dim ChartLegendOutsideBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomCenterHorizontalGalleryItem()
        Dim ChartLegendOutsideBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightHorizontalGalleryItem()
        Dim ChartOutsideVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartOutsideVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartOutsideVerticalLegendGalleryGroup()
        Dim ChartLegendOutsideTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftVerticalGalleryItem()
        Dim ChartLegendOutsideTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightVerticalGalleryItem()
        Dim ChartLegendOutsideBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftVerticalGalleryItem()
        Dim ChartLegendOutsideBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightVerticalGalleryItem()
        '
        'DashboardSkinsBarItem1
        '
        '
        '
        '
        GalleryItemGroup1.Caption = "Standard Skins"
        GalleryItem1.Caption = "Basic"
        GalleryItem1.Hint = "Basic"
        GalleryItem1.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem1.Tag = "Basic"
        GalleryItem1.Value = "Basic"
        GalleryItem2.Caption = "The Bezier"
        GalleryItem2.Hint = "The Bezier"
        GalleryItem2.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage1"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem2.Tag = "The Bezier"
        GalleryItem2.Value = "The Bezier"
        GalleryItem3.Caption = "WXI"
        GalleryItem3.Hint = "WXI"
        GalleryItem3.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage2"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem3.Tag = "WXI"
        GalleryItem3.Value = "WXI"
        GalleryItem4.Caption = "WXI Compact"
        GalleryItem4.Hint = "WXI Compact"
        GalleryItem4.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage3"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem4.Tag = "WXI"
        GalleryItem4.Value = "WXI Compact"
        GalleryItem5.Caption = "Office 2019 Colorful"
        GalleryItem5.Hint = "Office 2019 Colorful"
        GalleryItem5.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage4"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem5.Tag = "Office 2019 Colorful"
        GalleryItem5.Value = "Office 2019 Colorful"
        GalleryItem6.Caption = "Office 2019 Black"
        GalleryItem6.Checked = True
        GalleryItem6.Hint = "Office 2019 Black"
        GalleryItem6.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage5"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem6.Tag = "Office 2019 Black"
        GalleryItem6.Value = "Office 2019 Black"
        GalleryItem7.Caption = "Office 2019 White"
        GalleryItem7.Hint = "Office 2019 White"
        GalleryItem7.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage6"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem7.Tag = "Office 2019 White"
        GalleryItem7.Value = "Office 2019 White"
        GalleryItem8.Caption = "Office 2019 Dark"
        GalleryItem8.Hint = "Office 2019 Dark"
        GalleryItem8.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage7"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem8.Tag = "Office 2019 Dark Gray"
        GalleryItem8.Value = "Office 2019 Dark"
        GalleryItem9.Caption = "High Contrast"
        GalleryItem9.Hint = "High Contrast"
        GalleryItem9.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage8"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem9.Tag = "High Contrast"
        GalleryItem9.Value = "High Contrast"
        GalleryItem10.Caption = "DevExpress Style"
        GalleryItem10.Hint = "DevExpress Style"
        GalleryItem10.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage9"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem10.Tag = "DevExpress Style"
        GalleryItem10.Value = "DevExpress Style"
        GalleryItem11.Caption = "DevExpress Dark Style"
        GalleryItem11.Hint = "DevExpress Dark Style"
        GalleryItem11.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage10"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem11.Tag = "DevExpress Dark Style"
        GalleryItem11.Value = "DevExpress Dark Style"
        GalleryItem12.Caption = "Office 2016 Colorful"
        GalleryItem12.Hint = "Office 2016 Colorful"
        GalleryItem12.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage11"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem12.Tag = "Office 2016 Colorful"
        GalleryItem12.Value = "Office 2016 Colorful"
        GalleryItem13.Caption = "Office 2016 Dark"
        GalleryItem13.Hint = "Office 2016 Dark"
        GalleryItem13.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage12"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem13.Tag = "Office 2016 Dark"
        GalleryItem13.Value = "Office 2016 Dark"
        GalleryItem14.Caption = "Office 2016 Black"
        GalleryItem14.Hint = "Office 2016 Black"
        GalleryItem14.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage13"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem14.Tag = "Office 2016 Black"
        GalleryItem14.Value = "Office 2016 Black"
        GalleryItem15.Caption = "Office 2013 White"
        GalleryItem15.Hint = "Office 2013 White"
        GalleryItem15.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage14"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem15.Tag = "Office 2013"
        GalleryItem15.Value = "Office 2013 White"
        GalleryItem16.Caption = "Office 2013 Dark Gray"
        GalleryItem16.Hint = "Office 2013 Dark Gray"
        GalleryItem16.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage15"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem16.Tag = "Office 2013 Dark Gray"
        GalleryItem16.Value = "Office 2013 Dark Gray"
        GalleryItem17.Caption = "Office 2013 Light Gray"
        GalleryItem17.Hint = "Office 2013 Light Gray"
        GalleryItem17.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage16"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem17.Tag = "Office 2013 Light Gray"
        GalleryItem17.Value = "Office 2013 Light Gray"
        GalleryItem18.Caption = "Office 2010 Blue"
        GalleryItem18.Hint = "Office 2010 Blue"
        GalleryItem18.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage17"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem18.Tag = "Office 2010 Blue"
        GalleryItem18.Value = "Office 2010 Blue"
        GalleryItem19.Caption = "Office 2010 Black"
        GalleryItem19.Hint = "Office 2010 Black"
        GalleryItem19.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage18"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem19.Tag = "Office 2010 Black"
        GalleryItem19.Value = "Office 2010 Black"
        GalleryItem20.Caption = "Office 2010 Silver"
        GalleryItem20.Hint = "Office 2010 Silver"
        GalleryItem20.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage19"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem20.Tag = "Office 2010 Silver"
        GalleryItem20.Value = "Office 2010 Silver"
        GalleryItem21.Caption = "Visual Studio 2013 Blue"
        GalleryItem21.Hint = "Visual Studio 2013 Blue"
        GalleryItem21.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage20"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem21.Tag = "Visual Studio 2013 Blue"
        GalleryItem21.Value = "Visual Studio 2013 Blue"
        GalleryItem22.Caption = "Visual Studio 2013 Dark"
        GalleryItem22.Hint = "Visual Studio 2013 Dark"
        GalleryItem22.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage21"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem22.Tag = "Visual Studio 2013 Dark"
        GalleryItem22.Value = "Visual Studio 2013 Dark"
        GalleryItem23.Caption = "Visual Studio 2013 Light"
        GalleryItem23.Hint = "Visual Studio 2013 Light"
        GalleryItem23.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage22"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem23.Tag = "Visual Studio 2013 Light"
        GalleryItem23.Value = "Visual Studio 2013 Light"
        GalleryItem24.Caption = "Seven Classic"
        GalleryItem24.Hint = "Seven Classic"
        GalleryItem24.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage23"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem24.Tag = "Seven Classic"
        GalleryItem24.Value = "Seven Classic"
        GalleryItem25.Caption = "Visual Studio 2010"
        GalleryItem25.Hint = "Visual Studio 2010"
        GalleryItem25.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage24"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem25.Tag = "VS2010"
        GalleryItem25.Value = "Visual Studio 2010"
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem1, GalleryItem2, GalleryItem3, GalleryItem4, GalleryItem5, GalleryItem6, GalleryItem7, GalleryItem8, GalleryItem9, GalleryItem10, GalleryItem11, GalleryItem12, GalleryItem13, GalleryItem14, GalleryItem15, GalleryItem16, GalleryItem17, GalleryItem18, GalleryItem19, GalleryItem20, GalleryItem21, GalleryItem22, GalleryItem23, GalleryItem24, GalleryItem25})
        GalleryItemGroup2.Caption = "Bonus Skins"
        GalleryItem26.Caption = "Black"
        GalleryItem26.Hint = "Black"
        GalleryItem26.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage"), Image)
        GalleryItem26.ImageOptions.Image = CType(resources.GetObject("resource.Image"), Image)
        GalleryItem26.Tag = "Black"
        GalleryItem26.Value = "Black"
        GalleryItem27.Caption = "Blue"
        GalleryItem27.Hint = "Blue"
        GalleryItem27.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage1"), Image)
        GalleryItem27.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), Image)
        GalleryItem27.Tag = "Blue"
        GalleryItem27.Value = "Blue"
        GalleryItem28.Caption = "Caramel"
        GalleryItem28.Hint = "Caramel"
        GalleryItem28.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage2"), Image)
        GalleryItem28.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), Image)
        GalleryItem28.Tag = "Caramel"
        GalleryItem28.Value = "Caramel"
        GalleryItem29.Caption = "Coffee"
        GalleryItem29.Hint = "Coffee"
        GalleryItem29.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage3"), Image)
        GalleryItem29.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), Image)
        GalleryItem29.Tag = "Coffee"
        GalleryItem29.Value = "Coffee"
        GalleryItem30.Caption = "Dark Side"
        GalleryItem30.Hint = "Dark Side"
        GalleryItem30.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage4"), Image)
        GalleryItem30.ImageOptions.Image = CType(resources.GetObject("resource.Image4"), Image)
        GalleryItem30.Tag = "Dark Side"
        GalleryItem30.Value = "Dark Side"
        GalleryItem31.Caption = "Darkroom"
        GalleryItem31.Hint = "Darkroom"
        GalleryItem31.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage5"), Image)
        GalleryItem31.ImageOptions.Image = CType(resources.GetObject("resource.Image5"), Image)
        GalleryItem31.Tag = "Darkroom"
        GalleryItem31.Value = "Darkroom"
        GalleryItem32.Caption = "Foggy"
        GalleryItem32.Hint = "Foggy"
        GalleryItem32.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage6"), Image)
        GalleryItem32.ImageOptions.Image = CType(resources.GetObject("resource.Image6"), Image)
        GalleryItem32.Tag = "Foggy"
        GalleryItem32.Value = "Foggy"
        GalleryItem33.Caption = "Glass Oceans"
        GalleryItem33.Hint = "Glass Oceans"
        GalleryItem33.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage7"), Image)
        GalleryItem33.ImageOptions.Image = CType(resources.GetObject("resource.Image7"), Image)
        GalleryItem33.Tag = "Glass Oceans"
        GalleryItem33.Value = "Glass Oceans"
        GalleryItem34.Caption = "High Contrast (classic)"
        GalleryItem34.Hint = "High Contrast (classic)"
        GalleryItem34.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage8"), Image)
        GalleryItem34.ImageOptions.Image = CType(resources.GetObject("resource.Image8"), Image)
        GalleryItem34.Tag = "High Contrast Classic"
        GalleryItem34.Value = "High Contrast (classic)"
        GalleryItem35.Caption = "iMaginary"
        GalleryItem35.Hint = "iMaginary"
        GalleryItem35.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage9"), Image)
        GalleryItem35.ImageOptions.Image = CType(resources.GetObject("resource.Image9"), Image)
        GalleryItem35.Tag = "iMaginary"
        GalleryItem35.Value = "iMaginary"
        GalleryItem36.Caption = "Lilian"
        GalleryItem36.Hint = "Lilian"
        GalleryItem36.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage10"), Image)
        GalleryItem36.ImageOptions.Image = CType(resources.GetObject("resource.Image10"), Image)
        GalleryItem36.Tag = "Lilian"
        GalleryItem36.Value = "Lilian"
        GalleryItem37.Caption = "Liquid Sky"
        GalleryItem37.Hint = "Liquid Sky"
        GalleryItem37.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage11"), Image)
        GalleryItem37.ImageOptions.Image = CType(resources.GetObject("resource.Image11"), Image)
        GalleryItem37.Tag = "Liquid Sky"
        GalleryItem37.Value = "Liquid Sky"
        GalleryItem38.Caption = "London Liquid Sky"
        GalleryItem38.Hint = "London Liquid Sky"
        GalleryItem38.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage12"), Image)
        GalleryItem38.ImageOptions.Image = CType(resources.GetObject("resource.Image12"), Image)
        GalleryItem38.Tag = "London Liquid Sky"
        GalleryItem38.Value = "London Liquid Sky"
        GalleryItem39.Caption = "Metropolis"
        GalleryItem39.Hint = "Metropolis"
        GalleryItem39.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage13"), Image)
        GalleryItem39.ImageOptions.Image = CType(resources.GetObject("resource.Image13"), Image)
        GalleryItem39.Tag = "Metropolis"
        GalleryItem39.Value = "Metropolis"
        GalleryItem40.Caption = "Metropolis Dark"
        GalleryItem40.Hint = "Metropolis Dark"
        GalleryItem40.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage14"), Image)
        GalleryItem40.ImageOptions.Image = CType(resources.GetObject("resource.Image14"), Image)
        GalleryItem40.Tag = "Metropolis Dark"
        GalleryItem40.Value = "Metropolis Dark"
        GalleryItem41.Caption = "Money Twins"
        GalleryItem41.Hint = "Money Twins"
        GalleryItem41.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage15"), Image)
        GalleryItem41.ImageOptions.Image = CType(resources.GetObject("resource.Image15"), Image)
        GalleryItem41.Tag = "Money Twins"
        GalleryItem41.Value = "Money Twins"
        GalleryItem42.Caption = "Office 2007 Black"
        GalleryItem42.Hint = "Office 2007 Black"
        GalleryItem42.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage16"), Image)
        GalleryItem42.ImageOptions.Image = CType(resources.GetObject("resource.Image16"), Image)
        GalleryItem42.Tag = "Office 2007 Black"
        GalleryItem42.Value = "Office 2007 Black"
        GalleryItem43.Caption = "Office 2007 Blue"
        GalleryItem43.Hint = "Office 2007 Blue"
        GalleryItem43.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage17"), Image)
        GalleryItem43.ImageOptions.Image = CType(resources.GetObject("resource.Image17"), Image)
        GalleryItem43.Tag = "Office 2007 Blue"
        GalleryItem43.Value = "Office 2007 Blue"
        GalleryItem44.Caption = "Office 2007 Green"
        GalleryItem44.Hint = "Office 2007 Green"
        GalleryItem44.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage18"), Image)
        GalleryItem44.ImageOptions.Image = CType(resources.GetObject("resource.Image18"), Image)
        GalleryItem44.Tag = "Office 2007 Green"
        GalleryItem44.Value = "Office 2007 Green"
        GalleryItem45.Caption = "Office 2007 Pink"
        GalleryItem45.Hint = "Office 2007 Pink"
        GalleryItem45.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage19"), Image)
        GalleryItem45.ImageOptions.Image = CType(resources.GetObject("resource.Image19"), Image)
        GalleryItem45.Tag = "Office 2007 Pink"
        GalleryItem45.Value = "Office 2007 Pink"
        GalleryItem46.Caption = "Office 2007 Silver"
        GalleryItem46.Hint = "Office 2007 Silver"
        GalleryItem46.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage20"), Image)
        GalleryItem46.ImageOptions.Image = CType(resources.GetObject("resource.Image20"), Image)
        GalleryItem46.Tag = "Office 2007 Silver"
        GalleryItem46.Value = "Office 2007 Silver"
        GalleryItem47.Caption = "Seven"
        GalleryItem47.Hint = "Seven"
        GalleryItem47.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage21"), Image)
        GalleryItem47.ImageOptions.Image = CType(resources.GetObject("resource.Image21"), Image)
        GalleryItem47.Tag = "Seven"
        GalleryItem47.Value = "Seven"
        GalleryItem48.Caption = "Sharp"
        GalleryItem48.Hint = "Sharp"
        GalleryItem48.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage22"), Image)
        GalleryItem48.ImageOptions.Image = CType(resources.GetObject("resource.Image22"), Image)
        GalleryItem48.Tag = "Sharp"
        GalleryItem48.Value = "Sharp"
        GalleryItem49.Caption = "Sharp Plus"
        GalleryItem49.Hint = "Sharp Plus"
        GalleryItem49.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage23"), Image)
        GalleryItem49.ImageOptions.Image = CType(resources.GetObject("resource.Image23"), Image)
        GalleryItem49.Tag = "Sharp Plus"
        GalleryItem49.Value = "Sharp Plus"
        GalleryItem50.Caption = "Stardust"
        GalleryItem50.Hint = "Stardust"
        GalleryItem50.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage24"), Image)
        GalleryItem50.ImageOptions.Image = CType(resources.GetObject("resource.Image24"), Image)
        GalleryItem50.Tag = "Stardust"
        GalleryItem50.Value = "Stardust"
        GalleryItem51.Caption = "The Asphalt World"
        GalleryItem51.Hint = "The Asphalt World"
        GalleryItem51.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage25"), Image)
        GalleryItem51.ImageOptions.Image = CType(resources.GetObject("resource.Image25"), Image)
        GalleryItem51.Tag = "The Asphalt World"
        GalleryItem51.Value = "The Asphalt World"
        GalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem26, GalleryItem27, GalleryItem28, GalleryItem29, GalleryItem30, GalleryItem31, GalleryItem32, GalleryItem33, GalleryItem34, GalleryItem35, GalleryItem36, GalleryItem37, GalleryItem38, GalleryItem39, GalleryItem40, GalleryItem41, GalleryItem42, GalleryItem43, GalleryItem44, GalleryItem45, GalleryItem46, GalleryItem47, GalleryItem48, GalleryItem49, GalleryItem50, GalleryItem51})
        GalleryItemGroup3.Caption = "Theme Skins"
        GalleryItem52.Caption = "Pumpkin"
        GalleryItem52.Hint = "Pumpkin"
        GalleryItem52.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage26"), Image)
        GalleryItem52.ImageOptions.Image = CType(resources.GetObject("resource.Image26"), Image)
        GalleryItem52.Tag = "Pumpkin"
        GalleryItem52.Value = "Pumpkin"
        GalleryItem53.Caption = "Springtime"
        GalleryItem53.Hint = "Springtime"
        GalleryItem53.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage27"), Image)
        GalleryItem53.ImageOptions.Image = CType(resources.GetObject("resource.Image27"), Image)
        GalleryItem53.Tag = "Springtime"
        GalleryItem53.Value = "Springtime"
        GalleryItem54.Caption = "Summer"
        GalleryItem54.Hint = "Summer"
        GalleryItem54.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage28"), Image)
        GalleryItem54.ImageOptions.Image = CType(resources.GetObject("resource.Image28"), Image)
        GalleryItem54.Tag = "Summer 2008"
        GalleryItem54.Value = "Summer"
        GalleryItem55.Caption = "Valentine"
        GalleryItem55.Hint = "Valentine"
        GalleryItem55.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage29"), Image)
        GalleryItem55.ImageOptions.Image = CType(resources.GetObject("resource.Image29"), Image)
        GalleryItem55.Tag = "Valentine"
        GalleryItem55.Value = "Valentine"
        GalleryItem56.Caption = "Xmas (Blue)"
        GalleryItem56.Hint = "Xmas (Blue)"
        GalleryItem56.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage30"), Image)
        GalleryItem56.ImageOptions.Image = CType(resources.GetObject("resource.Image30"), Image)
        GalleryItem56.Tag = "Xmas 2008 Blue"
        GalleryItem56.Value = "Xmas (Blue)"
        GalleryItem57.Caption = "McSkin"
        GalleryItem57.Hint = "McSkin"
        GalleryItem57.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage31"), Image)
        GalleryItem57.ImageOptions.Image = CType(resources.GetObject("resource.Image31"), Image)
        GalleryItem57.Tag = "McSkin"
        GalleryItem57.Value = "McSkin"
        GalleryItem58.Caption = "Blueprint"
        GalleryItem58.Hint = "Blueprint"
        GalleryItem58.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage32"), Image)
        GalleryItem58.ImageOptions.Image = CType(resources.GetObject("resource.Image32"), Image)
        GalleryItem58.Tag = "Blueprint"
        GalleryItem58.Value = "Blueprint"
        GalleryItem59.Caption = "Whiteprint"
        GalleryItem59.Hint = "Whiteprint"
        GalleryItem59.ImageOptions.HoverImage = CType(resources.GetObject("resource.HoverImage33"), Image)
        GalleryItem59.ImageOptions.Image = CType(resources.GetObject("resource.Image33"), Image)
        GalleryItem59.Tag = "Whiteprint"
        GalleryItem59.Value = "Whiteprint"
        GalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem52, GalleryItem53, GalleryItem54, GalleryItem55, GalleryItem56, GalleryItem57, GalleryItem58, GalleryItem59})
        GalleryItemGroup4.Caption = "Custom Skins"
        GalleryItem60.Caption = "DevExpress Design"
        GalleryItem60.Hint = "DevExpress Design"
        GalleryItem60.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage25"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem60.Tag = "DevExpress Design"
        GalleryItem60.Value = "DevExpress Design"
        GalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem60})
        Me.DashboardSkinsBarItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1, GalleryItemGroup2, GalleryItemGroup3, GalleryItemGroup4})
        Me.DashboardSkinsBarItem1.Gallery.ImageSize = New System.Drawing.Size(16, 16)
        Me.DashboardSkinsBarItem1.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleRadio
        Me.DashboardSkinsBarItem1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.DashboardSkinsBarItem1.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges1.Left = 8
        SkinPaddingEdges1.Right = 8
        Me.DashboardSkinsBarItem1.Gallery.ItemImagePadding = SkinPaddingEdges1
        Me.DashboardSkinsBarItem1.Id = 103
        Me.DashboardSkinsBarItem1.ImageOptions.SvgImage = CType(resources.GetObject("DashboardSkinsBarItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardSkinsBarItem1.Name = "DashboardSkinsBarItem1"
        Me.DashboardSkinsBarItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'DashboardSkinDropDownButtonItem1
        '
        Me.DashboardSkinDropDownButtonItem1.Id = 104
        Me.DashboardSkinDropDownButtonItem1.Name = "DashboardSkinDropDownButtonItem1"
        '
        'DashboardSkinPaletteRibbonGalleryBarItem1
        '
        Me.DashboardSkinPaletteRibbonGalleryBarItem1.Id = 105
        Me.DashboardSkinPaletteRibbonGalleryBarItem1.Name = "DashboardSkinPaletteRibbonGalleryBarItem1"
        '
        'IgnoreMasterFiltersBarItem1
        '
        Me.IgnoreMasterFiltersBarItem1.Id = 109
        Me.IgnoreMasterFiltersBarItem1.Name = "IgnoreMasterFiltersBarItem1"
        '
        'PivotInitialStateBarItem1
        '
        Me.PivotInitialStateBarItem1.Id = 112
        Me.PivotInitialStateBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotAutoExpandColumnBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotAutoExpandRowBarItem1)})
        Me.PivotInitialStateBarItem1.Name = "PivotInitialStateBarItem1"
        Me.PivotInitialStateBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotAutoExpandColumnBarItem1
        '
        Me.PivotAutoExpandColumnBarItem1.Id = 113
        Me.PivotAutoExpandColumnBarItem1.Name = "PivotAutoExpandColumnBarItem1"
        '
        'PivotAutoExpandRowBarItem1
        '
        Me.PivotAutoExpandRowBarItem1.Id = 114
        Me.PivotAutoExpandRowBarItem1.Name = "PivotAutoExpandRowBarItem1"
        '
        'PivotShowTotalsBarItem1
        '
        Me.PivotShowTotalsBarItem1.Id = 115
        Me.PivotShowTotalsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowColumnTotalsBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowRowTotalsBarItem1)})
        Me.PivotShowTotalsBarItem1.Name = "PivotShowTotalsBarItem1"
        Me.PivotShowTotalsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotShowColumnTotalsBarItem1
        '
        Me.PivotShowColumnTotalsBarItem1.Id = 116
        Me.PivotShowColumnTotalsBarItem1.Name = "PivotShowColumnTotalsBarItem1"
        '
        'PivotShowRowTotalsBarItem1
        '
        Me.PivotShowRowTotalsBarItem1.Id = 117
        Me.PivotShowRowTotalsBarItem1.Name = "PivotShowRowTotalsBarItem1"
        '
        'PivotShowGrandTotalsBarItem1
        '
        Me.PivotShowGrandTotalsBarItem1.Id = 118
        Me.PivotShowGrandTotalsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowColumnGrandTotalsBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowRowGrandTotalsBarItem1)})
        Me.PivotShowGrandTotalsBarItem1.Name = "PivotShowGrandTotalsBarItem1"
        Me.PivotShowGrandTotalsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotShowColumnGrandTotalsBarItem1
        '
        Me.PivotShowColumnGrandTotalsBarItem1.Id = 119
        Me.PivotShowColumnGrandTotalsBarItem1.Name = "PivotShowColumnGrandTotalsBarItem1"
        '
        'PivotShowRowGrandTotalsBarItem1
        '
        Me.PivotShowRowGrandTotalsBarItem1.Id = 120
        Me.PivotShowRowGrandTotalsBarItem1.Name = "PivotShowRowGrandTotalsBarItem1"
        '
        'PivotLayoutTypeBarItem1
        '
        Me.PivotLayoutTypeBarItem1.Id = 121
        Me.PivotLayoutTypeBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotLayoutTypeCompactBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotLayoutTypeTabularBarItem1)})
        Me.PivotLayoutTypeBarItem1.Name = "PivotLayoutTypeBarItem1"
        Me.PivotLayoutTypeBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotLayoutTypeCompactBarItem1
        '
        Me.PivotLayoutTypeCompactBarItem1.Id = 122
        Me.PivotLayoutTypeCompactBarItem1.Name = "PivotLayoutTypeCompactBarItem1"
        '
        'PivotLayoutTypeTabularBarItem1
        '
        Me.PivotLayoutTypeTabularBarItem1.Id = 123
        Me.PivotLayoutTypeTabularBarItem1.Name = "PivotLayoutTypeTabularBarItem1"
        '
        'PivotRowTotalsPositionBarItem1
        '
        Me.PivotRowTotalsPositionBarItem1.Id = 124
        Me.PivotRowTotalsPositionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotRowTotalsPositionTopBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotRowTotalsPositionBottomBarItem1)})
        Me.PivotRowTotalsPositionBarItem1.Name = "PivotRowTotalsPositionBarItem1"
        Me.PivotRowTotalsPositionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotRowTotalsPositionTopBarItem1
        '
        Me.PivotRowTotalsPositionTopBarItem1.Id = 125
        Me.PivotRowTotalsPositionTopBarItem1.Name = "PivotRowTotalsPositionTopBarItem1"
        '
        'PivotRowTotalsPositionBottomBarItem1
        '
        Me.PivotRowTotalsPositionBottomBarItem1.Id = 126
        Me.PivotRowTotalsPositionBottomBarItem1.Name = "PivotRowTotalsPositionBottomBarItem1"
        '
        'PivotColumnTotalsPositionBarItem1
        '
        Me.PivotColumnTotalsPositionBarItem1.Id = 127
        Me.PivotColumnTotalsPositionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotColumnTotalsPositionNearBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotColumnTotalsPositionFarBarItem1)})
        Me.PivotColumnTotalsPositionBarItem1.Name = "PivotColumnTotalsPositionBarItem1"
        Me.PivotColumnTotalsPositionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotColumnTotalsPositionNearBarItem1
        '
        Me.PivotColumnTotalsPositionNearBarItem1.Id = 128
        Me.PivotColumnTotalsPositionNearBarItem1.Name = "PivotColumnTotalsPositionNearBarItem1"
        '
        'PivotColumnTotalsPositionFarBarItem1
        '
        Me.PivotColumnTotalsPositionFarBarItem1.Id = 129
        Me.PivotColumnTotalsPositionFarBarItem1.Name = "PivotColumnTotalsPositionFarBarItem1"
        '
        'PivotValuesPositionBarItem1
        '
        Me.PivotValuesPositionBarItem1.Id = 130
        Me.PivotValuesPositionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotValuesPositionColumnsBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotValuesPositionRowsBarItem1)})
        Me.PivotValuesPositionBarItem1.Name = "PivotValuesPositionBarItem1"
        Me.PivotValuesPositionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotValuesPositionColumnsBarItem1
        '
        Me.PivotValuesPositionColumnsBarItem1.Id = 131
        Me.PivotValuesPositionColumnsBarItem1.Name = "PivotValuesPositionColumnsBarItem1"
        '
        'PivotValuesPositionRowsBarItem1
        '
        Me.PivotValuesPositionRowsBarItem1.Id = 132
        Me.PivotValuesPositionRowsBarItem1.Name = "PivotValuesPositionRowsBarItem1"
        '
        'MasterFilterBarItem1
        '
        Me.MasterFilterBarItem1.Id = 134
        Me.MasterFilterBarItem1.Name = "MasterFilterBarItem1"
        '
        'MultipleValuesMasterFilterBarItem1
        '
        Me.MultipleValuesMasterFilterBarItem1.Id = 135
        Me.MultipleValuesMasterFilterBarItem1.Name = "MultipleValuesMasterFilterBarItem1"
        '
        'DrillDownBarItem1
        '
        Me.DrillDownBarItem1.Id = 136
        Me.DrillDownBarItem1.Name = "DrillDownBarItem1"
        '
        'CrossDataSourceFilteringBarItem1
        '
        Me.CrossDataSourceFilteringBarItem1.Id = 137
        Me.CrossDataSourceFilteringBarItem1.Name = "CrossDataSourceFilteringBarItem1"
        '
        'GridHorizontalLinesBarItem1
        '
        Me.GridHorizontalLinesBarItem1.Id = 138
        Me.GridHorizontalLinesBarItem1.Name = "GridHorizontalLinesBarItem1"
        '
        'GridVerticalLinesBarItem1
        '
        Me.GridVerticalLinesBarItem1.Id = 139
        Me.GridVerticalLinesBarItem1.Name = "GridVerticalLinesBarItem1"
        '
        'GridBandedRowsBarItem1
        '
        Me.GridBandedRowsBarItem1.Id = 140
        Me.GridBandedRowsBarItem1.Name = "GridBandedRowsBarItem1"
        '
        'GridMergeCellsBarItem1
        '
        Me.GridMergeCellsBarItem1.Id = 141
        Me.GridMergeCellsBarItem1.Name = "GridMergeCellsBarItem1"
        '
        'GridColumnHeadersBarItem1
        '
        Me.GridColumnHeadersBarItem1.Id = 142
        Me.GridColumnHeadersBarItem1.Name = "GridColumnHeadersBarItem1"
        '
        'GridWordWrapBarItem1
        '
        Me.GridWordWrapBarItem1.Id = 143
        Me.GridWordWrapBarItem1.Name = "GridWordWrapBarItem1"
        '
        'GridFilterRowBarItem1
        '
        Me.GridFilterRowBarItem1.Id = 144
        Me.GridFilterRowBarItem1.Name = "GridFilterRowBarItem1"
        '
        'GridUpdateTotalsBarItem1
        '
        Me.GridUpdateTotalsBarItem1.Id = 145
        Me.GridUpdateTotalsBarItem1.Name = "GridUpdateTotalsBarItem1"
        '
        'GridAutoFitToContentsColumnWidthModeBarItem1
        '
        Me.GridAutoFitToContentsColumnWidthModeBarItem1.Id = 146
        Me.GridAutoFitToContentsColumnWidthModeBarItem1.Name = "GridAutoFitToContentsColumnWidthModeBarItem1"
        '
        'GridAutoFitToGridColumnWidthModeBarItem1
        '
        Me.GridAutoFitToGridColumnWidthModeBarItem1.Id = 147
        Me.GridAutoFitToGridColumnWidthModeBarItem1.Name = "GridAutoFitToGridColumnWidthModeBarItem1"
        '
        'ManualGridColumnWidthModeBarItem1
        '
        Me.ManualGridColumnWidthModeBarItem1.Id = 148
        Me.ManualGridColumnWidthModeBarItem1.Name = "ManualGridColumnWidthModeBarItem1"
        '
        'ChartTargetDimensionsArgumentsBarItem1
        '
        Me.ChartTargetDimensionsArgumentsBarItem1.Id = 149
        Me.ChartTargetDimensionsArgumentsBarItem1.Name = "ChartTargetDimensionsArgumentsBarItem1"
        '
        'ChartTargetDimensionsSeriesBarItem1
        '
        Me.ChartTargetDimensionsSeriesBarItem1.Id = 150
        Me.ChartTargetDimensionsSeriesBarItem1.Name = "ChartTargetDimensionsSeriesBarItem1"
        '
        'ChartTargetDimensionsPointsBarItem1
        '
        Me.ChartTargetDimensionsPointsBarItem1.Id = 151
        Me.ChartTargetDimensionsPointsBarItem1.Name = "ChartTargetDimensionsPointsBarItem1"
        '
        'ChartRotateBarItem1
        '
        Me.ChartRotateBarItem1.Id = 152
        Me.ChartRotateBarItem1.Name = "ChartRotateBarItem1"
        '
        'ChartXAxisSettingsBarItem1
        '
        Me.ChartXAxisSettingsBarItem1.Id = 153
        Me.ChartXAxisSettingsBarItem1.Name = "ChartXAxisSettingsBarItem1"
        '
        'ChartYAxisSettingsBarItem1
        '
        Me.ChartYAxisSettingsBarItem1.Id = 154
        Me.ChartYAxisSettingsBarItem1.Name = "ChartYAxisSettingsBarItem1"
        '
        'ChartShowLegendBarItem1
        '
        Me.ChartShowLegendBarItem1.Id = 155
        Me.ChartShowLegendBarItem1.Name = "ChartShowLegendBarItem1"
        '
        'GalleryChartLegendPositionItem1
        '
        '
        '
        '
        Me.GalleryChartLegendPositionItem1.Gallery.ColumnCount = 3
        '
        'ChartInsideHorizontalLegendGalleryGroup1
        '
        '
        'chartLegendInsideTopLeftHorizontalGalleryItem1
        '
        ChartLegendInsideTopLeftHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendInsideTopCenterHorizontalGalleryItem1
        '
        ChartLegendInsideTopCenterHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendInsideTopRightHorizontalGalleryItem1
        '
        ChartLegendInsideTopRightHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendInsideBottomLeftHorizontalGalleryItem1
        '
        ChartLegendInsideBottomLeftHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendInsideBottomCenterHorizontalGalleryItem1
        '
        ChartLegendInsideBottomCenterHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendInsideBottomRightHorizontalGalleryItem1
        '
        ChartLegendInsideBottomRightHorizontalGalleryItem1.Caption = ""
        ChartInsideHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendInsideTopLeftHorizontalGalleryItem1, ChartLegendInsideTopCenterHorizontalGalleryItem1, ChartLegendInsideTopRightHorizontalGalleryItem1, ChartLegendInsideBottomLeftHorizontalGalleryItem1, ChartLegendInsideBottomCenterHorizontalGalleryItem1, ChartLegendInsideBottomRightHorizontalGalleryItem1})
        '
        'ChartInsideVerticalLegendGalleryGroup1
        '
        '
        'chartLegendInsideTopLeftVerticalGalleryItem1
        '
        ChartLegendInsideTopLeftVerticalGalleryItem1.Caption = ""
        '
        'chartLegendInsideTopCenterVerticalGalleryItem1
        '
        ChartLegendInsideTopCenterVerticalGalleryItem1.Caption = ""
        '
        'chartLegendInsideTopRightVerticalGalleryItem1
        '
        ChartLegendInsideTopRightVerticalGalleryItem1.Caption = ""
        '
        'chartLegendInsideBottomLeftVerticalGalleryItem1
        '
        ChartLegendInsideBottomLeftVerticalGalleryItem1.Caption = ""
        '
        'chartLegendInsideBottomCenterVerticalGalleryItem1
        '
        ChartLegendInsideBottomCenterVerticalGalleryItem1.Caption = ""
        '
        'chartLegendInsideBottomRightVerticalGalleryItem1
        '
        ChartLegendInsideBottomRightVerticalGalleryItem1.Caption = ""
        ChartInsideVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendInsideTopLeftVerticalGalleryItem1, ChartLegendInsideTopCenterVerticalGalleryItem1, ChartLegendInsideTopRightVerticalGalleryItem1, ChartLegendInsideBottomLeftVerticalGalleryItem1, ChartLegendInsideBottomCenterVerticalGalleryItem1, ChartLegendInsideBottomRightVerticalGalleryItem1})
        '
        'ChartOutsideHorizontalLegendGalleryGroup1
        '
        '
        'chartLegendOutsideTopLeftHorizontalGalleryItem1
        '
        ChartLegendOutsideTopLeftHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideTopCenterHorizontalGalleryItem1
        '
        ChartLegendOutsideTopCenterHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideTopRightHorizontalGalleryItem1
        '
        ChartLegendOutsideTopRightHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideBottomLeftHorizontalGalleryItem1
        '
        ChartLegendOutsideBottomLeftHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideBottomCenterHorizontalGalleryItem1
        '
        ChartLegendOutsideBottomCenterHorizontalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideBottomRightHorizontalGalleryItem1
        '
        ChartLegendOutsideBottomRightHorizontalGalleryItem1.Caption = ""
        ChartOutsideHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendOutsideTopLeftHorizontalGalleryItem1, ChartLegendOutsideTopCenterHorizontalGalleryItem1, ChartLegendOutsideTopRightHorizontalGalleryItem1, ChartLegendOutsideBottomLeftHorizontalGalleryItem1, ChartLegendOutsideBottomCenterHorizontalGalleryItem1, ChartLegendOutsideBottomRightHorizontalGalleryItem1})
        '
        'ChartOutsideVerticalLegendGalleryGroup1
        '
        '
        'chartLegendOutsideTopLeftVerticalGalleryItem1
        '
        ChartLegendOutsideTopLeftVerticalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideTopRightVerticalGalleryItem1
        '
        ChartLegendOutsideTopRightVerticalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideBottomLeftVerticalGalleryItem1
        '
        ChartLegendOutsideBottomLeftVerticalGalleryItem1.Caption = ""
        '
        'chartLegendOutsideBottomRightVerticalGalleryItem1
        '
        ChartLegendOutsideBottomRightVerticalGalleryItem1.Caption = ""
        ChartOutsideVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendOutsideTopLeftVerticalGalleryItem1, ChartLegendOutsideTopRightVerticalGalleryItem1, ChartLegendOutsideBottomLeftVerticalGalleryItem1, ChartLegendOutsideBottomRightVerticalGalleryItem1})
        Me.GalleryChartLegendPositionItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartInsideHorizontalLegendGalleryGroup1, ChartInsideVerticalLegendGalleryGroup1, ChartOutsideHorizontalLegendGalleryGroup1, ChartOutsideVerticalLegendGalleryGroup1})
        Me.GalleryChartLegendPositionItem1.Gallery.ImageSize = New System.Drawing.Size(31, 32)
        Me.GalleryChartLegendPositionItem1.Gallery.RowCount = 8
        Me.GalleryChartLegendPositionItem1.Id = 156
        Me.GalleryChartLegendPositionItem1.Name = "GalleryChartLegendPositionItem1"

    End Sub
End Class
