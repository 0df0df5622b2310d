/*
 * Supplies WPF printing with the pages of a list of report items, building each page on demand.
 * The constructor first gives every item the page size. It then lays the items out one after
 * another, assigning each a range of zero-based page numbers. GetPage finds the item that owns a
 * page, works out which of its rows fall on that page, and builds a laid-out PrintReportPage for
 * it.
 */
using System;
using System.Windows.Documents;
using System.Windows;
using System.Collections.Generic;

namespace TrafficAnalyser
{
    using System.Linq;

    public class ReportPaginator : DocumentPaginator
    {
        #region private constants

        private const int HeaderHeight = 25;
        private const int PageMargin = 75;

        #endregion

        #region private fields

        private readonly List<PrintItem> mDataToPrint;
        private readonly int mPagesCount;
        private Size mPageSize;

        #endregion

        #region .ctor

        public ReportPaginator(List<PrintItem> dataToPrint, System.Windows.Size pageSize)
        {
            mPageSize = pageSize;
            mDataToPrint = dataToPrint;
            foreach (var printItem in mDataToPrint)
            {
                printItem.PageSize = mPageSize;
            }
            // Must follow the loop above, because each item's page count depends on its page size.
            mPagesCount = GetPagesCount();
        }

        #endregion

        #region read-only props

        /// <summary>
        /// The page count is complete once construction finishes, so it is always reported as
        /// final.
        /// </summary>
        public override bool IsPageCountValid
        {
            get { return true; }
        }

        public override int PageCount
        {
            get { return mPagesCount; }
        }

        public override Size PageSize
        {
            get { return mPageSize; }
            // Storing a new size changes neither the items' sizes nor the page count; both keep
            // the constructor's values.
            set { mPageSize = value; }
        }

        public override IDocumentPaginatorSource Source
        {
            get { return null; }
        }

        #endregion

        public override DocumentPage GetPage(int pageNumber)
        {
            var currentItem = GetCurrentItem(pageNumber);
            if (currentItem != null)
            {
                // An item's pages are consecutive, so the page offset times rows per page gives
                // the first row. For example, with first page 0, 53 rows per page and 120 rows,
                // page 2 starts at row 106 and gets min(53, 14) = 14 rows. A visual gets row 0 and
                // one item.
                var currentRow = (pageNumber - currentItem.FirstPageInBatch)*currentItem.ItemsPerPage;
                var numOfItems = Math.Min(currentItem.ItemsPerPage, currentItem.TotalItems - currentRow);
                var page = new PrintReportPage(currentItem, currentRow, pageNumber,
                                               numOfItems, currentItem.ItemFont.Height, currentItem.WidthCoefficient)
                               {
                                   Width = PageSize.Width,
                                   Height = PageSize.Height,
                                   Margin = new Thickness(PageMargin),
                                   MaxItemsPerPage = currentItem.ItemsPerPage,
                                   PageMargin = PageMargin,
                                   HeaderHeight = HeaderHeight, ItemFont = currentItem.ItemFont
                               };

                // Measures and arranges the control at the full page size so that it has a layout
                // before being wrapped as a page.
                page.Measure(PageSize);
                page.Arrange(new Rect(new Point(0, 0), PageSize));

                return new DocumentPage(page);
            }
            // A page number outside every item's range yields null.
            return null;
        }

        private PrintItem GetCurrentItem(int pageNumber)
        {
            foreach (var item in mDataToPrint)
            {
                if (pageNumber >= item.FirstPageInBatch && pageNumber <= item.LastPageInBatch)
                {
                    return item;
                }
            }
            return null;
        }

        /// <summary>
        /// For example, a 3-page table followed by a visual gets pages 0-2 and 3-3, for a total of
        /// 4. An item with zero pages gets a last page one below its first, so GetCurrentItem never
        /// picks it.
        /// </summary>
        private int GetPagesCount()
        {
            var pagesCount = 0;
            foreach (var printItem in mDataToPrint)
            {
                if (printItem != null)
                {
                    printItem.FirstPageInBatch = pagesCount;
                    pagesCount += printItem.TotalPages;
                    printItem.LastPageInBatch = pagesCount - 1;
                }
            }
            return pagesCount;
        }
    }
}
