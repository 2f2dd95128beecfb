// Stand-in for DevExpress WinForms, which no registry here serves. It draws nothing of DevExpress: no
// spreadsheet engine, no skins, no ribbon. The ribbon is a plain menu strip whose entries show their
// Caption and raise ItemClick; the spreadsheet control is a plain control. The types Form1 only declares
// are empty classes.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.LookAndFeel
{
    public class UserLookAndFeel
    {
        public static UserLookAndFeel Default { get; } = new UserLookAndFeel();
        public string SkinName { get; set; } = "DevExpress Style";
    }

    public class DefaultLookAndFeel : Component
    {
        public DefaultLookAndFeel(IContainer container) { container.Add(this); }
        public UserLookAndFeel LookAndFeel => UserLookAndFeel.Default;
    }
}

namespace DevExpress.XtraBars
{
    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);
    public class ItemClickEventArgs : EventArgs { }

    /// <summary>
    /// BarItem here is a ToolStripMenuItem that raises ItemClick on a menu click, while the
    /// DevExpress BarItem is a bar component, not a ToolStrip item.
    /// </summary>
    public class BarItem : ToolStripMenuItem
    {
        public event ItemClickEventHandler ItemClick;
        public string Caption { get => Text; set => Text = value; }
        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            ItemClick?.Invoke(this, new ItemClickEventArgs());
        }
    }

    public class BarButtonItem : BarItem { }

    public class SkinRibbonGalleryBarItem : BarItem
    {
        public SkinRibbonGalleryBarItem()
        {
            // Only these four skin names are offered, where the DevExpress gallery lists the
            // registered skins. Choosing one just sets UserLookAndFeel.Default.SkinName.
            foreach (string skin in new[] { "Office 2013", "Office 2016 Colorful", "Visual Studio 2013 Dark", "DevExpress Style" })
                DropDownItems.Add(skin, null, (sender, e) => LookAndFeel.UserLookAndFeel.Default.SkinName = skin);
        }
    }

    public class FormAssistant : Component { }
    public class BarButtonGroup { }
}

namespace DevExpress.XtraBars.Ribbon
{
    public class RibbonForm : Form { }

    public class RibbonControl : MenuStrip
    {
        private object applicationButtonDropDownControl;
        public object ApplicationButtonDropDownControl
        {
            get => applicationButtonDropDownControl;
            set
            {
                applicationButtonDropDownControl = value;
                // Each set adds a File menu item at index 0 that opens the given drop-down, which
                // must be a ToolStripDropDown. DevExpress instead shows the control from the
                // ribbon's application button.
                Items.Insert(0, new ToolStripMenuItem("File") { DropDown = (ToolStripDropDown)value });
            }
        }
        public ToolStripItemCollection Pages => Items;
    }

    public class ApplicationMenu : ToolStripDropDownMenu
    {
        public ApplicationMenu(IContainer container) { container.Add(this); }
        public ToolStripItemCollection ItemLinks => Items;
    }

    public class RibbonPage : ToolStripMenuItem
    {
        public ToolStripItemCollection Groups => DropDownItems;
    }

    public class RibbonPageGroup : ToolStripMenuItem
    {
        public ToolStripItemCollection ItemLinks => DropDownItems;
    }

    public class RibbonStatusBar : StatusStrip { }
}

namespace DevExpress.XtraBars.Commands { public class CommandBarGalleryDropDown { } }

namespace DevExpress.XtraBars.Docking { public class ControlContainer { } }

namespace DevExpress.XtraEditors
{
    public class SplitContainerControl { }
    public class SplitterControl { }
}

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItemFontEdit { }
    public class RepositoryItemPopupGalleryEdit { }
    public class RepositoryItemTextEdit { }
}

namespace DevExpress.XtraSpreadsheet
{
    public class SpreadsheetControl : Control
    {
        /// <summary>
        /// ReadOnly is only stored here and blocks no editing, unlike the DevExpress control.
        /// </summary>
        public bool ReadOnly { get; set; }
    }

    public class SpreadsheetFormulaBarControl : Control
    {
        public SpreadsheetControl SpreadsheetControl { get; set; }
    }

    public class SpreadsheetNameBoxControl : Control
    {
        public SpreadsheetControl SpreadsheetControl { get; set; }
    }

    public class FieldListDockPanel { }
    public class MailMergeParametersDockPanel { }
    public class SpreadsheetDockManager { }
}

namespace DevExpress.XtraSpreadsheet.Design { public class RepositoryItemSpreadsheetFontSizeEdit { } }

namespace DevExpress.XtraSpreadsheet.UI
{
    public class SpreadsheetBarController : Component
    {
        public SpreadsheetControl Control { get; set; }
    }

    public class SpreadsheetCommandBarButtonItem { }
    public class SpreadsheetCommandBarCheckItem { }
    public class SpreadsheetCommandBarSubItem { }
    public class SpreadsheetCommandBarButtonGalleryDropDownItem { }
    public class ChangeBorderLineColorItem { }
    public class ChangeBorderLineStyleItem { }
    public class ChangeCellFillColorItem { }
    public class ChangeFontColorItem { }
    public class ChangeFontNameItem { }
    public class ChangeFontSizeItem { }
    public class ChangeNumberFormatItem { }
    public class ChangeSheetTabColorItem { }
    public class DefinedNameListItem { }
    public class FunctionsCompatibilityItem { }
    public class FunctionsDateAndTimeItem { }
    public class FunctionsEngineeringItem { }
    public class FunctionsFinancialItem { }
    public class FunctionsInformationItem { }
    public class FunctionsLogicalItem { }
    public class FunctionsLookupAndReferenceItem { }
    public class FunctionsMathAndTrigonometryItem { }
    public class FunctionsStatisticalItem { }
    public class FunctionsTextItem { }
    public class FunctionsWebItem { }
    public class GalleryChangeStyleItem { }
    public class GalleryChartLayoutItem { }
    public class GalleryChartStyleItem { }
    public class GalleryFormatAsTableItem { }
    public class GalleryTableStylesItem { }
    public class PageSetupPaperKindItem { }
    public class RenameTableItem { }
    public class RenameTableItemCaption { }
    public class ChartToolsRibbonPageCategory { }
    public class DrawingToolsRibbonPageCategory { }
    public class PictureToolsRibbonPageCategory { }
    public class TableToolsRibbonPageCategory { }
    public class ChartsDesignRibbonPage { }
    public class ChartsFormatRibbonPage { }
    public class ChartsLayoutRibbonPage { }
    public class DataRibbonPage { }
    public class DrawingFormatRibbonPage { }
    public class FormulasRibbonPage { }
    public class HomeRibbonPage { }
    public class InsertRibbonPage { }
    public class PageLayoutRibbonPage { }
    public class PictureFormatRibbonPage { }
    public class ReviewRibbonPage { }
    public class TableToolsDesignRibbonPage { }
    public class ViewRibbonPage { }
    public class AlignmentRibbonPageGroup { }
    public class ArrangeRibbonPageGroup { }
    public class CellsRibbonPageGroup { }
    public class ChangesRibbonPageGroup { }
    public class ChartsDesignDataRibbonPageGroup { }
    public class ChartsDesignLayoutsRibbonPageGroup { }
    public class ChartsDesignStylesRibbonPageGroup { }
    public class ChartsDesignTypeRibbonPageGroup { }
    public class ChartsFormatArrangeRibbonPageGroup { }
    public class ChartsLayoutAnalysisRibbonPageGroup { }
    public class ChartsLayoutAxesRibbonPageGroup { }
    public class ChartsLayoutLabelsRibbonPageGroup { }
    public class ChartsRibbonPageGroup { }
    public class ClipboardRibbonPageGroup { }
    public class CommentsRibbonPageGroup { }
    public class DataToolsRibbonPageGroup { }
    public class DrawingFormatArrangeRibbonPageGroup { }
    public class EditingRibbonPageGroup { }
    public class FontRibbonPageGroup { }
    public class FormulaAuditingRibbonPageGroup { }
    public class FormulaCalculationRibbonPageGroup { }
    public class FormulaDefinedNamesRibbonPageGroup { }
    public class FunctionLibraryRibbonPageGroup { }
    public class IllustrationsRibbonPageGroup { }
    public class LinksRibbonPageGroup { }
    public class NumberRibbonPageGroup { }
    public class OutlineRibbonPageGroup { }
    public class PageSetupPrintRibbonPageGroup { }
    public class PageSetupRibbonPageGroup { }
    public class PageSetupShowRibbonPageGroup { }
    public class PictureFormatArrangeRibbonPageGroup { }
    public class ShowRibbonPageGroup { }
    public class SortAndFilterRibbonPageGroup { }
    public class StylesRibbonPageGroup { }
    public class SymbolsRibbonPageGroup { }
    public class TablePropertiesRibbonPageGroup { }
    public class TableStyleOptionsRibbonPageGroup { }
    public class TableStylesRibbonPageGroup { }
    public class TableToolsRibbonPageGroup { }
    public class TablesRibbonPageGroup { }
    public class WindowRibbonPageGroup { }
    public class ZoomRibbonPageGroup { }
}
