/*
 * Builds delimited lists of wrapped items and copies DataTable contents through DataView.ToTable.
 * CopyDataTable relies on AddItemsToList to assemble a default column list and on ULMain.IsEmpty
 * to treat blank or whitespace-only arguments as not given.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Data;

namespace UniversalLayer
{
    public class ULDataHandler
    {
        #region "List Handler"
        /// <summary>
        /// The first item is trimmed but later ones are not, e.g. adding " a " then " b " to an
        /// empty list gives 'a',' b '. A whitespace-only list counts as empty and is replaced;
        /// sList must not be null.
        /// </summary>
        public static void AddItemsToList(ref string sList, ref string sEachItem, char cDelimeter = ',', string sPrefix = "'", string sSuffix="'")
        {
            if (sList.Trim().Length == 0)
                sList = sPrefix + sEachItem.Trim() + sSuffix;
            else
                sList = sList + cDelimeter + sPrefix + sEachItem + sSuffix;
        }
        public static void AddArrayToList(ref string sList, ref string[] arrItems, char cDelimeter = ',', string sPrefix = "'", string sSuffix = "'")
        {
            foreach (string sEach in arrItems)
            {
                string sItem = sEach;
                AddItemsToList(ref sList, ref sItem, cDelimeter, sPrefix, sSuffix);
            }
        }
        #endregion

        #region "DataTable Handler"
        /// <summary>
        /// Columns default to all source columns, and bDistinct true drops rows that repeat across
        /// the chosen columns.
        /// </summary>
        public static void CopyDataTable(DataTable dtSource, ref DataTable dtTarget, string sFilterCondition = "", string sColumns = "", string sTargetTableName = "", bool bDistinct = true, string sSort = "", bool bCopyStructureOnly = false)
        {
            if (bCopyStructureOnly)
            {
                // ToTable copies every row, so they are cleared to leave only the column layout.
                dtTarget = (dtSource.DefaultView.ToTable(sTargetTableName));
                dtTarget.Rows.Clear();
                return;
            }
            if (ULMain.IsEmpty(sColumns))
            {
                foreach (DataColumn colEach in dtSource.Columns)
                {
                    string sColumnName = colEach.ColumnName;
                    // Empty prefix and suffix leave bare names, e.g. Id,Name, which the Split
                    // below turns back into an array.
                    AddItemsToList(ref sColumns, ref sColumnName, ',', "", "");
                }
            }
            string[] sColumnArray = sColumns.Split(',');
            if (ULMain.IsEmpty(sSort))
            {
                if (dtSource.PrimaryKey.Length > 0)
                    sSort = dtSource.PrimaryKey[0].ColumnName + " ASC";
            }
            // The literal (1=1) counts as no filter. The sort chosen above only takes effect in
            // the filtered branch, since DefaultView keeps its own sort.
            if (ULMain.IsEmpty(sFilterCondition) || sFilterCondition == "(1=1)")
            {
                if (ULMain.IsEmpty(sTargetTableName))
                    dtTarget = (dtSource.DefaultView.ToTable(bDistinct, sColumnArray));
                else
                    dtTarget = (dtSource.DefaultView.ToTable(sTargetTableName, bDistinct, sColumnArray));
            }
            else
            {
                DataView dvFiltered = new DataView(dtSource, sFilterCondition, sSort, DataViewRowState.CurrentRows);
                dtTarget = (dvFiltered.ToTable(sTargetTableName, bDistinct, sColumnArray));
            }
        }
        #endregion
    }
}
