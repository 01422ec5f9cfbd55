/*
 * Shows a field's details in a message box for the user.
 */
using DataAccessLayer;
using UniversalLayer;
using VB = Microsoft.VisualBasic;


namespace BusinessLogicLayer
{
    public class BLInfo
    {
        /// <summary>
        /// Puts the field name, attribute and data type on separate lines of an OK-only box; the
        /// data type defaults to VARCHAR.
        /// </summary>
        public void FieldInfo(string sFieldName, string sAttributeName, string sDataType = "VARCHAR")
        {
            string sNewLine = "";
            sNewLine = "Field: " + sFieldName;
            sNewLine = sNewLine + "\r\nAttribute: " + sAttributeName;
            sNewLine = sNewLine + "\r\nDatatype: " + sDataType;
            VB.Interaction.MsgBox(sNewLine, VB.MsgBoxStyle.OkOnly, "Movie Manager : Field Info");
        }
    }
}
