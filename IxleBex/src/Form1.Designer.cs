using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using DevExpress.XtraBars;
using Microsoft.VisualBasic.CompilerServices;

namespace IxleBex
{
    [DesignerGenerated]
    public partial class Form1 : DevExpress.XtraBars.Ribbon.RibbonForm
    {
        private bool _designerFlag;

        private IContainer components;

        [AccessedThroughProperty("FormAssistant1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private FormAssistant _FormAssistant1;

        [AccessedThroughProperty("RibbonControl1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Ribbon.RibbonControl _RibbonControl1;

        [AccessedThroughProperty("RibbonStatusBar1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Ribbon.RibbonStatusBar _RibbonStatusBar1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem3;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem4")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem4;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem5")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem5;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem6")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem6;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem7")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem7;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem8")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem8;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem9")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem9;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem10")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem10;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem11")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem11;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem12")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem12;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem13")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem13;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem14")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem14;

        [AccessedThroughProperty("BarButtonGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup1;

        [AccessedThroughProperty("ChangeFontNameItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeFontNameItem _ChangeFontNameItem1;

        [AccessedThroughProperty("RepositoryItemFontEdit1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraEditors.Repository.RepositoryItemFontEdit _RepositoryItemFontEdit1;

        [AccessedThroughProperty("ChangeFontSizeItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeFontSizeItem _ChangeFontSizeItem1;

        [AccessedThroughProperty("RepositoryItemSpreadsheetFontSizeEdit1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.Design.RepositoryItemSpreadsheetFontSizeEdit _RepositoryItemSpreadsheetFontSizeEdit1;

        [AccessedThroughProperty("SpreadsheetControl1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.SpreadsheetControl _SpreadsheetControl1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem15")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem15;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem16")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem16;

        [AccessedThroughProperty("BarButtonGroup2")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup2;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem2")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem2;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem3;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem4")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem4;

        [AccessedThroughProperty("BarButtonGroup3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup3;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem17")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem17;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem18")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem18;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem19")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem19;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem20")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem20;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem21")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem21;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem22")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem22;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem23")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem23;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem24")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem24;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem25")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem25;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem26")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem26;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem27")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem27;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem28")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem28;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem29")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem29;

        [AccessedThroughProperty("ChangeBorderLineColorItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeBorderLineColorItem _ChangeBorderLineColorItem1;

        [AccessedThroughProperty("ChangeBorderLineStyleItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeBorderLineStyleItem _ChangeBorderLineStyleItem1;

        [AccessedThroughProperty("CommandBarGalleryDropDown1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown1;

        [AccessedThroughProperty("BarButtonGroup4")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup4;

        [AccessedThroughProperty("ChangeCellFillColorItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeCellFillColorItem _ChangeCellFillColorItem1;

        [AccessedThroughProperty("ChangeFontColorItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeFontColorItem _ChangeFontColorItem1;

        [AccessedThroughProperty("BarButtonGroup5")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup5;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem5")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem5;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem6")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem6;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem7")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem7;

        [AccessedThroughProperty("BarButtonGroup6")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup6;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem8")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem8;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem9")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem9;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem10")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem10;

        [AccessedThroughProperty("BarButtonGroup7")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup7;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem30")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem30;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem31")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem31;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem11")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem11;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem2")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem2;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem12")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem12;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem32")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem32;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem33")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem33;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem34")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem34;

        [AccessedThroughProperty("BarButtonGroup8")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup8;

        [AccessedThroughProperty("ChangeNumberFormatItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeNumberFormatItem _ChangeNumberFormatItem1;

        [AccessedThroughProperty("RepositoryItemPopupGalleryEdit1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit _RepositoryItemPopupGalleryEdit1;

        [AccessedThroughProperty("BarButtonGroup9")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup9;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem3;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem35")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem35;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem36")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem36;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem37")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem37;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem38")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem38;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem39")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem39;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem40")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem40;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem41")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem41;

        [AccessedThroughProperty("BarButtonGroup10")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonGroup _BarButtonGroup10;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem42")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem42;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem43")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem43;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem4")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem4;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem5")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem5;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem44")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem44;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem45")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem45;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem46")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem46;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem47")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem47;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem48")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem48;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem49")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem49;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem50")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem50;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem6")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem6;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem51")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem51;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem52")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem52;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem53")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem53;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem54")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem54;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem55")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem55;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem56")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem56;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem1;

        [AccessedThroughProperty("CommandBarGalleryDropDown2")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown2;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem2")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem2;

        [AccessedThroughProperty("CommandBarGalleryDropDown3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown3;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem3;

        [AccessedThroughProperty("CommandBarGalleryDropDown4")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown4;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem7")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem7;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem57")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem57;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem58")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem58;

        [AccessedThroughProperty("GalleryFormatAsTableItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.GalleryFormatAsTableItem _GalleryFormatAsTableItem1;

        [AccessedThroughProperty("CommandBarGalleryDropDown5")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown5;

        [AccessedThroughProperty("GalleryChangeStyleItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.GalleryChangeStyleItem _GalleryChangeStyleItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem8")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem8;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem59")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem59;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem60")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem60;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem61")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem61;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem9")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem9;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem62")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem62;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem63")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem63;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem64")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem64;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem10")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem10;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem65")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem65;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem66")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem66;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem67")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem67;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem68")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem68;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem69")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem69;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem11")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem11;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem70")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem70;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem71")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem71;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem72")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem72;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem73")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem73;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem74")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem74;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem75")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem75;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem76")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem76;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem77")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem77;

        [AccessedThroughProperty("ChangeSheetTabColorItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangeSheetTabColorItem _ChangeSheetTabColorItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem78")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem78;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem13")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem13;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem79")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem79;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem12")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem12;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem80")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem80;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem81")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem81;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem82")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem82;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem83")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem83;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem84")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem84;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem13")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem13;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem85")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem85;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem86")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem86;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem87")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem87;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem88")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem88;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem14")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem14;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem89")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem89;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem90")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem90;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem91")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem91;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem92")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem92;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem93")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem93;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem94")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem94;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem15")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem15;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem95")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem95;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem96")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem96;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem14")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem14;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem97")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem97;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem98")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem98;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem16")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem16;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem99")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem99;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem100")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem100;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem101")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem101;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem102")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem102;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem103")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem103;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem104")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem104;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem105")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem105;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem106")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem106;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem107")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem107;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem4")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem4;

        [AccessedThroughProperty("CommandBarGalleryDropDown6")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown6;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem5")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem5;

        [AccessedThroughProperty("CommandBarGalleryDropDown7")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown7;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem6")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem6;

        [AccessedThroughProperty("CommandBarGalleryDropDown8")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown8;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem7")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem7;

        [AccessedThroughProperty("CommandBarGalleryDropDown9")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown9;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem8")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem8;

        [AccessedThroughProperty("CommandBarGalleryDropDown10")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown10;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem9")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem9;

        [AccessedThroughProperty("CommandBarGalleryDropDown11")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown11;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem10")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem10;

        [AccessedThroughProperty("CommandBarGalleryDropDown12")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown12;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem108")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem108;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem109")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem109;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem17")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem17;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem15")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem15;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem16")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem16;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem17")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem17;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem110")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem110;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem18")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem18;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem18")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem18;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem19")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem19;

        [AccessedThroughProperty("PageSetupPaperKindItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PageSetupPaperKindItem _PageSetupPaperKindItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem19")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem19;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem111")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem111;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem112")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem112;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem113")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem113;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem20")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem20;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem21")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem21;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem22")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem22;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem23")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem23;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem20")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem20;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem114")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem114;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem115")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem115;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem21")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem21;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem116")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem116;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem117")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem117;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem22")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem22;

        [AccessedThroughProperty("FunctionsFinancialItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsFinancialItem _FunctionsFinancialItem1;

        [AccessedThroughProperty("FunctionsLogicalItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsLogicalItem _FunctionsLogicalItem1;

        [AccessedThroughProperty("FunctionsTextItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsTextItem _FunctionsTextItem1;

        [AccessedThroughProperty("FunctionsDateAndTimeItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsDateAndTimeItem _FunctionsDateAndTimeItem1;

        [AccessedThroughProperty("FunctionsLookupAndReferenceItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsLookupAndReferenceItem _FunctionsLookupAndReferenceItem1;

        [AccessedThroughProperty("FunctionsMathAndTrigonometryItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsMathAndTrigonometryItem _FunctionsMathAndTrigonometryItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem23")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem23;

        [AccessedThroughProperty("FunctionsStatisticalItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsStatisticalItem _FunctionsStatisticalItem1;

        [AccessedThroughProperty("FunctionsEngineeringItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsEngineeringItem _FunctionsEngineeringItem1;

        [AccessedThroughProperty("FunctionsInformationItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsInformationItem _FunctionsInformationItem1;

        [AccessedThroughProperty("FunctionsCompatibilityItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsCompatibilityItem _FunctionsCompatibilityItem1;

        [AccessedThroughProperty("FunctionsWebItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionsWebItem _FunctionsWebItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem123")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem123;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem124")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem124;

        [AccessedThroughProperty("DefinedNameListItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.DefinedNameListItem _DefinedNameListItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem125")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem125;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem24")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem24;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem24")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem24;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem25")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem25;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem26")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem26;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem126")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem126;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem127")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem127;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem25")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem25;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem128")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem128;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem129")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem129;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem130")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem130;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem26")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem26;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem131")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem131;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem132")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem132;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem27")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem27;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem133")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem133;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem134")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem134;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem135")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem135;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem136")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem136;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem137")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem137;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem138")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem138;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem139")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem139;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem140")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem140;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem141")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem141;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem142")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem142;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem143")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem143;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem144")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem144;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem145")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem145;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem146")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem146;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem147")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem147;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem148")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem148;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem28")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem28;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem149")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem149;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem150")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem150;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem151")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem151;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem152")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem152;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem153")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem153;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem154")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem154;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem155")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem155;

        [AccessedThroughProperty("GalleryChartLayoutItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.GalleryChartLayoutItem _GalleryChartLayoutItem1;

        [AccessedThroughProperty("GalleryChartStyleItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.GalleryChartStyleItem _GalleryChartStyleItem1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem11")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem11;

        [AccessedThroughProperty("CommandBarGalleryDropDown13")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown13;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem29")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem29;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem12")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem12;

        [AccessedThroughProperty("CommandBarGalleryDropDown14")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown14;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem13")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem13;

        [AccessedThroughProperty("CommandBarGalleryDropDown15")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown15;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem14")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem14;

        [AccessedThroughProperty("CommandBarGalleryDropDown16")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown16;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem15")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem15;

        [AccessedThroughProperty("CommandBarGalleryDropDown17")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown17;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem30")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem30;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem16")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem16;

        [AccessedThroughProperty("CommandBarGalleryDropDown18")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown18;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem17")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem17;

        [AccessedThroughProperty("CommandBarGalleryDropDown19")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown19;

        [AccessedThroughProperty("SpreadsheetCommandBarSubItem31")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem _SpreadsheetCommandBarSubItem31;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem18")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem18;

        [AccessedThroughProperty("CommandBarGalleryDropDown20")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown20;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem19")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem19;

        [AccessedThroughProperty("CommandBarGalleryDropDown21")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown21;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem20")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem20;

        [AccessedThroughProperty("CommandBarGalleryDropDown22")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown22;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem21")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem21;

        [AccessedThroughProperty("CommandBarGalleryDropDown23")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown23;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonGalleryDropDownItem22")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem _SpreadsheetCommandBarButtonGalleryDropDownItem22;

        [AccessedThroughProperty("CommandBarGalleryDropDown24")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Commands.CommandBarGalleryDropDown _CommandBarGalleryDropDown24;

        [AccessedThroughProperty("RenameTableItemCaption1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.RenameTableItemCaption _RenameTableItemCaption1;

        [AccessedThroughProperty("RenameTableItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.RenameTableItem _RenameTableItem1;

        [AccessedThroughProperty("RepositoryItemTextEdit1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraEditors.Repository.RepositoryItemTextEdit _RepositoryItemTextEdit1;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem27")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem27;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem28")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem28;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem29")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem29;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem30")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem30;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem31")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem31;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem32")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem32;

        [AccessedThroughProperty("SpreadsheetCommandBarCheckItem33")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem _SpreadsheetCommandBarCheckItem33;

        [AccessedThroughProperty("GalleryTableStylesItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.GalleryTableStylesItem _GalleryTableStylesItem1;

        [AccessedThroughProperty("ChartToolsRibbonPageCategory1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartToolsRibbonPageCategory _ChartToolsRibbonPageCategory1;

        [AccessedThroughProperty("ChartsDesignRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsDesignRibbonPage _ChartsDesignRibbonPage1;

        [AccessedThroughProperty("ChartsDesignTypeRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsDesignTypeRibbonPageGroup _ChartsDesignTypeRibbonPageGroup1;

        [AccessedThroughProperty("ChartsDesignDataRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsDesignDataRibbonPageGroup _ChartsDesignDataRibbonPageGroup1;

        [AccessedThroughProperty("ChartsDesignLayoutsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsDesignLayoutsRibbonPageGroup _ChartsDesignLayoutsRibbonPageGroup1;

        [AccessedThroughProperty("ChartsDesignStylesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsDesignStylesRibbonPageGroup _ChartsDesignStylesRibbonPageGroup1;

        [AccessedThroughProperty("ChartsLayoutRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsLayoutRibbonPage _ChartsLayoutRibbonPage1;

        [AccessedThroughProperty("ChartsLayoutLabelsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsLayoutLabelsRibbonPageGroup _ChartsLayoutLabelsRibbonPageGroup1;

        [AccessedThroughProperty("ChartsLayoutAxesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsLayoutAxesRibbonPageGroup _ChartsLayoutAxesRibbonPageGroup1;

        [AccessedThroughProperty("ChartsLayoutAnalysisRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsLayoutAnalysisRibbonPageGroup _ChartsLayoutAnalysisRibbonPageGroup1;

        [AccessedThroughProperty("ChartsFormatRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsFormatRibbonPage _ChartsFormatRibbonPage1;

        [AccessedThroughProperty("ChartsFormatArrangeRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsFormatArrangeRibbonPageGroup _ChartsFormatArrangeRibbonPageGroup1;

        [AccessedThroughProperty("TableToolsRibbonPageCategory1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageCategory _TableToolsRibbonPageCategory1;

        [AccessedThroughProperty("TableToolsDesignRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TableToolsDesignRibbonPage _TableToolsDesignRibbonPage1;

        [AccessedThroughProperty("TablePropertiesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TablePropertiesRibbonPageGroup _TablePropertiesRibbonPageGroup1;

        [AccessedThroughProperty("TableToolsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageGroup _TableToolsRibbonPageGroup1;

        [AccessedThroughProperty("TableStyleOptionsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TableStyleOptionsRibbonPageGroup _TableStyleOptionsRibbonPageGroup1;

        [AccessedThroughProperty("TableStylesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TableStylesRibbonPageGroup _TableStylesRibbonPageGroup1;

        [AccessedThroughProperty("PictureToolsRibbonPageCategory1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PictureToolsRibbonPageCategory _PictureToolsRibbonPageCategory1;

        [AccessedThroughProperty("PictureFormatRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PictureFormatRibbonPage _PictureFormatRibbonPage1;

        [AccessedThroughProperty("PictureFormatArrangeRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PictureFormatArrangeRibbonPageGroup _PictureFormatArrangeRibbonPageGroup1;

        [AccessedThroughProperty("DrawingToolsRibbonPageCategory1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.DrawingToolsRibbonPageCategory _DrawingToolsRibbonPageCategory1;

        [AccessedThroughProperty("DrawingFormatRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.DrawingFormatRibbonPage _DrawingFormatRibbonPage1;

        [AccessedThroughProperty("DrawingFormatArrangeRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.DrawingFormatArrangeRibbonPageGroup _DrawingFormatArrangeRibbonPageGroup1;

        [AccessedThroughProperty("HomeRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.HomeRibbonPage _HomeRibbonPage1;

        [AccessedThroughProperty("ClipboardRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ClipboardRibbonPageGroup _ClipboardRibbonPageGroup1;

        [AccessedThroughProperty("FontRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FontRibbonPageGroup _FontRibbonPageGroup1;

        [AccessedThroughProperty("AlignmentRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.AlignmentRibbonPageGroup _AlignmentRibbonPageGroup1;

        [AccessedThroughProperty("NumberRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.NumberRibbonPageGroup _NumberRibbonPageGroup1;

        [AccessedThroughProperty("StylesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.StylesRibbonPageGroup _StylesRibbonPageGroup1;

        [AccessedThroughProperty("CellsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup _CellsRibbonPageGroup1;

        [AccessedThroughProperty("EditingRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.EditingRibbonPageGroup _EditingRibbonPageGroup1;

        [AccessedThroughProperty("InsertRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.InsertRibbonPage _InsertRibbonPage1;

        [AccessedThroughProperty("TablesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup _TablesRibbonPageGroup1;

        [AccessedThroughProperty("IllustrationsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup _IllustrationsRibbonPageGroup1;

        [AccessedThroughProperty("ChartsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup _ChartsRibbonPageGroup1;

        [AccessedThroughProperty("LinksRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup _LinksRibbonPageGroup1;

        [AccessedThroughProperty("SymbolsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup _SymbolsRibbonPageGroup1;

        [AccessedThroughProperty("PageLayoutRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage _PageLayoutRibbonPage1;

        [AccessedThroughProperty("PageSetupRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PageSetupRibbonPageGroup _PageSetupRibbonPageGroup1;

        [AccessedThroughProperty("PageSetupShowRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PageSetupShowRibbonPageGroup _PageSetupShowRibbonPageGroup1;

        [AccessedThroughProperty("PageSetupPrintRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.PageSetupPrintRibbonPageGroup _PageSetupPrintRibbonPageGroup1;

        [AccessedThroughProperty("ArrangeRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup _ArrangeRibbonPageGroup1;

        [AccessedThroughProperty("FormulasRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FormulasRibbonPage _FormulasRibbonPage1;

        [AccessedThroughProperty("FunctionLibraryRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FunctionLibraryRibbonPageGroup _FunctionLibraryRibbonPageGroup1;

        [AccessedThroughProperty("FormulaDefinedNamesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FormulaDefinedNamesRibbonPageGroup _FormulaDefinedNamesRibbonPageGroup1;

        [AccessedThroughProperty("FormulaAuditingRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FormulaAuditingRibbonPageGroup _FormulaAuditingRibbonPageGroup1;

        [AccessedThroughProperty("FormulaCalculationRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.FormulaCalculationRibbonPageGroup _FormulaCalculationRibbonPageGroup1;

        [AccessedThroughProperty("DataRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.DataRibbonPage _DataRibbonPage1;

        [AccessedThroughProperty("SortAndFilterRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SortAndFilterRibbonPageGroup _SortAndFilterRibbonPageGroup1;

        [AccessedThroughProperty("DataToolsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.DataToolsRibbonPageGroup _DataToolsRibbonPageGroup1;

        [AccessedThroughProperty("OutlineRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.OutlineRibbonPageGroup _OutlineRibbonPageGroup1;

        [AccessedThroughProperty("ReviewRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ReviewRibbonPage _ReviewRibbonPage1;

        [AccessedThroughProperty("CommentsRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.CommentsRibbonPageGroup _CommentsRibbonPageGroup1;

        [AccessedThroughProperty("ChangesRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ChangesRibbonPageGroup _ChangesRibbonPageGroup1;

        [AccessedThroughProperty("ViewRibbonPage1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ViewRibbonPage _ViewRibbonPage1;

        [AccessedThroughProperty("ShowRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ShowRibbonPageGroup _ShowRibbonPageGroup1;

        [AccessedThroughProperty("ZoomRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.ZoomRibbonPageGroup _ZoomRibbonPageGroup1;

        [AccessedThroughProperty("WindowRibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.WindowRibbonPageGroup _WindowRibbonPageGroup1;

        [AccessedThroughProperty("SpreadsheetBarController1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController _SpreadsheetBarController1;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem118")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem118;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem119")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem119;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem120")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem120;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem121")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem121;

        [AccessedThroughProperty("SpreadsheetCommandBarButtonItem122")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem _SpreadsheetCommandBarButtonItem122;

        [AccessedThroughProperty("SpreadsheetFormulaBarControl1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl _SpreadsheetFormulaBarControl1;

        [AccessedThroughProperty("SpreadsheetNameBoxControl1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl _SpreadsheetNameBoxControl1;

        [AccessedThroughProperty("SplitContainerControl1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraEditors.SplitContainerControl _SplitContainerControl1;

        [AccessedThroughProperty("SplitterControl1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraEditors.SplitterControl _SplitterControl1;

        [AccessedThroughProperty("SpreadsheetDockManager1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.SpreadsheetDockManager _SpreadsheetDockManager1;

        [AccessedThroughProperty("FieldListDockPanel1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.FieldListDockPanel _FieldListDockPanel1;

        [AccessedThroughProperty("FieldListDockPanel1_Container")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Docking.ControlContainer _FieldListDockPanel1_Container;

        [AccessedThroughProperty("MailMergeParametersDockPanel1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraSpreadsheet.MailMergeParametersDockPanel _MailMergeParametersDockPanel1;

        [AccessedThroughProperty("MailMergeParametersDockPanel1_Container")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Docking.ControlContainer _MailMergeParametersDockPanel1_Container;

        [AccessedThroughProperty("SkinRibbonGalleryBarItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.SkinRibbonGalleryBarItem _SkinRibbonGalleryBarItem1;

        [AccessedThroughProperty("DefaultLookAndFeel1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.LookAndFeel.DefaultLookAndFeel _DefaultLookAndFeel1;

        [AccessedThroughProperty("BarButtonItem1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _BarButtonItem1;

        [AccessedThroughProperty("BarButtonItem2")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _BarButtonItem2;

        [AccessedThroughProperty("tmrLock")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Timer _tmrLock;

        [AccessedThroughProperty("mstLicenser")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Licenser _mstLicenser;

        [AccessedThroughProperty("btnActivate")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _btnActivate;

        [AccessedThroughProperty("btnDetails")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _btnDetails;

        [AccessedThroughProperty("btnUpdate")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _btnUpdate;

        [AccessedThroughProperty("btnAbout")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _btnAbout;

        [AccessedThroughProperty("btnClose")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _btnClose;

        [AccessedThroughProperty("RibbonPageGroup1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Ribbon.RibbonPageGroup _RibbonPageGroup1;

        [AccessedThroughProperty("ApplicationMenu1")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.Ribbon.ApplicationMenu _ApplicationMenu1;

        [AccessedThroughProperty("BarButtonItem3")]
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DevExpress.XtraBars.BarButtonItem _BarButtonItem3;

        internal virtual FormAssistant FormAssistant1
        {
            get { return _FormAssistant1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _FormAssistant1 = value; }
        }

        internal virtual DevExpress.XtraBars.Ribbon.RibbonControl RibbonControl1
        {
            get { return _RibbonControl1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _RibbonControl1 = value; }
        }

        internal virtual DevExpress.XtraBars.Ribbon.RibbonStatusBar RibbonStatusBar1
        {
            get { return _RibbonStatusBar1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _RibbonStatusBar1 = value; }
        }

        internal virtual DevExpress.XtraSpreadsheet.SpreadsheetControl SpreadsheetControl1
        {
            get { return _SpreadsheetControl1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _SpreadsheetControl1 = value; }
        }

        internal virtual DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController SpreadsheetBarController1
        {
            get { return _SpreadsheetBarController1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _SpreadsheetBarController1 = value; }
        }

        internal virtual DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl SpreadsheetFormulaBarControl1
        {
            get { return _SpreadsheetFormulaBarControl1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _SpreadsheetFormulaBarControl1 = value; }
        }

        internal virtual DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl SpreadsheetNameBoxControl1
        {
            get { return _SpreadsheetNameBoxControl1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _SpreadsheetNameBoxControl1 = value; }
        }

        internal virtual DevExpress.XtraBars.SkinRibbonGalleryBarItem SkinRibbonGalleryBarItem1
        {
            get { return _SkinRibbonGalleryBarItem1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _SkinRibbonGalleryBarItem1 = value; }
        }

        internal virtual DevExpress.LookAndFeel.DefaultLookAndFeel DefaultLookAndFeel1
        {
            get { return _DefaultLookAndFeel1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DefaultLookAndFeel1 = value; }
        }

        internal virtual Licenser mstLicenser
        {
            get { return _mstLicenser; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _mstLicenser = value; }
        }

        internal virtual DevExpress.XtraBars.Ribbon.RibbonPageGroup RibbonPageGroup1
        {
            get { return _RibbonPageGroup1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _RibbonPageGroup1 = value; }
        }

        internal virtual DevExpress.XtraBars.Ribbon.ApplicationMenu ApplicationMenu1
        {
            get { return _ApplicationMenu1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ApplicationMenu1 = value; }
        }

        internal virtual System.Windows.Forms.Timer tmrLock
        {
            get { return _tmrLock; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = tmrLock_Tick;
                if (_tmrLock != null) _tmrLock.Tick -= handler;
                _tmrLock = value;
                if (_tmrLock != null) _tmrLock.Tick += handler;
            }
        }

        internal virtual DevExpress.XtraBars.BarButtonItem btnActivate
        {
            get { return _btnActivate; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                ItemClickEventHandler handler = btnActivate_ItemClick;
                if (_btnActivate != null) _btnActivate.ItemClick -= handler;
                _btnActivate = value;
                if (_btnActivate != null) _btnActivate.ItemClick += handler;
            }
        }

        internal virtual DevExpress.XtraBars.BarButtonItem btnDetails
        {
            get { return _btnDetails; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                ItemClickEventHandler handler = btnDetails_ItemClick;
                if (_btnDetails != null) _btnDetails.ItemClick -= handler;
                _btnDetails = value;
                if (_btnDetails != null) _btnDetails.ItemClick += handler;
            }
        }

        internal virtual DevExpress.XtraBars.BarButtonItem btnUpdate
        {
            get { return _btnUpdate; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                ItemClickEventHandler handler = btnUpdate_ItemClick;
                if (_btnUpdate != null) _btnUpdate.ItemClick -= handler;
                _btnUpdate = value;
                if (_btnUpdate != null) _btnUpdate.ItemClick += handler;
            }
        }

        internal virtual DevExpress.XtraBars.BarButtonItem btnAbout
        {
            get { return _btnAbout; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                ItemClickEventHandler handler = btnAbout_ItemClick;
                if (_btnAbout != null) _btnAbout.ItemClick -= handler;
                _btnAbout = value;
                if (_btnAbout != null) _btnAbout.ItemClick += handler;
            }
        }

        internal virtual DevExpress.XtraBars.BarButtonItem btnClose
        {
            get { return _btnClose; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                ItemClickEventHandler handler = btnClose_ItemClick;
                if (_btnClose != null) _btnClose.ItemClick -= handler;
                _btnClose = value;
                if (_btnClose != null) _btnClose.ItemClick += handler;
            }
        }

        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null) components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            components = new Container();
            RibbonControl1 = new DevExpress.XtraBars.Ribbon.RibbonControl();
            ApplicationMenu1 = new DevExpress.XtraBars.Ribbon.ApplicationMenu(components);
            btnActivate = new DevExpress.XtraBars.BarButtonItem();
            btnDetails = new DevExpress.XtraBars.BarButtonItem();
            btnUpdate = new DevExpress.XtraBars.BarButtonItem();
            btnAbout = new DevExpress.XtraBars.BarButtonItem();
            btnClose = new DevExpress.XtraBars.BarButtonItem();
            DevExpress.XtraBars.Ribbon.RibbonPage RibbonPage1 = new DevExpress.XtraBars.Ribbon.RibbonPage();
            RibbonPageGroup1 = new DevExpress.XtraBars.Ribbon.RibbonPageGroup();
            SkinRibbonGalleryBarItem1 = new DevExpress.XtraBars.SkinRibbonGalleryBarItem();
            RibbonStatusBar1 = new DevExpress.XtraBars.Ribbon.RibbonStatusBar();
            SpreadsheetControl1 = new DevExpress.XtraSpreadsheet.SpreadsheetControl();
            SpreadsheetFormulaBarControl1 = new DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl();
            SpreadsheetNameBoxControl1 = new DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl();
            SpreadsheetBarController1 = new DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController();
            DefaultLookAndFeel1 = new DevExpress.LookAndFeel.DefaultLookAndFeel(components);
            FormAssistant1 = new FormAssistant();
            tmrLock = new System.Windows.Forms.Timer(components);
            mstLicenser = new Licenser();
            SuspendLayout();
            RibbonControl1.ApplicationButtonDropDownControl = ApplicationMenu1;
            RibbonControl1.Pages.Add(RibbonPage1);
            ApplicationMenu1.ItemLinks.Add(btnActivate);
            ApplicationMenu1.ItemLinks.Add(btnDetails);
            ApplicationMenu1.ItemLinks.Add(btnUpdate);
            ApplicationMenu1.ItemLinks.Add(btnAbout);
            ApplicationMenu1.ItemLinks.Add(btnClose);
            btnActivate.Caption = "Activate";
            btnDetails.Caption = "Details";
            btnUpdate.Caption = "Update";
            btnAbout.Caption = "About";
            btnClose.Caption = "Close";
            RibbonPage1.Groups.Add(RibbonPageGroup1);
            RibbonPage1.Text = "View";
            RibbonPageGroup1.ItemLinks.Add(SkinRibbonGalleryBarItem1);
            RibbonPageGroup1.Text = "Skins";
            SkinRibbonGalleryBarItem1.Caption = "Skin Gallery";
            SpreadsheetControl1.Dock = System.Windows.Forms.DockStyle.Fill;
            SpreadsheetFormulaBarControl1.Dock = System.Windows.Forms.DockStyle.Top;
            SpreadsheetFormulaBarControl1.SpreadsheetControl = SpreadsheetControl1;
            SpreadsheetNameBoxControl1.Dock = System.Windows.Forms.DockStyle.Top;
            SpreadsheetNameBoxControl1.SpreadsheetControl = SpreadsheetControl1;
            SpreadsheetBarController1.Control = SpreadsheetControl1;
            tmrLock.Enabled = true;
            tmrLock.Interval = 60000;
            ClientSize = new System.Drawing.Size(1100, 700);
            Controls.Add(SpreadsheetControl1);
            Controls.Add(SpreadsheetFormulaBarControl1);
            Controls.Add(SpreadsheetNameBoxControl1);
            Controls.Add(RibbonStatusBar1);
            Controls.Add(RibbonControl1);
            Name = "Form1";
            Text = "IxleBex";
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
