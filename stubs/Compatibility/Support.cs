// Stands in for the Support module of Microsoft.VisualBasic.Compatibility (VB6 namespace), which is not
// to be had here: GetItemString, GetItemData, SetItemData and Format as the upgraded forms call them.
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    [StandardModule]
    public static class Support
    {
        /// <summary>ItemData of each combo box, by item index; an item never set holds 0.</summary>
        private static readonly ConditionalWeakTable<ComboBox, Dictionary<int, int>> itemData =
            new ConditionalWeakTable<ComboBox, Dictionary<int, int>>();

        public static string GetItemString(ComboBox comboBox, int index)
        {
            return comboBox.GetItemText(comboBox.Items[index]);
        }

        public static int GetItemData(ComboBox comboBox, int index)
        {
            itemData.GetOrCreateValue(comboBox).TryGetValue(index, out int data);
            return data;
        }

        public static void SetItemData(ComboBox comboBox, int index, int data)
        {
            itemData.GetOrCreateValue(comboBox)[index] = data;
        }

        /// <summary>
        /// VB6 Format. With '&amp;' character placeholders the text fills them from the right, one
        /// character each; placeholders left over show nothing, extra characters go to the first one,
        /// and the other characters of the format are shown as they are: 1012003 with "&amp;&amp;&amp;.&amp;&amp;&amp;.&amp;&amp;&amp;"
        /// gives 1.012.003.
        /// </summary>
        public static string Format(object expression, string style)
        {
            string text = Conversions.ToString(expression);
            int first = style.IndexOf('&');
            int next = text.Length;
            string result = "";
            for (int i = style.Length - 1; i >= 0; i--)
            {
                if (style[i] != '&')
                {
                    result = style[i] + result;
                }
                else if (i == first)
                {
                    result = text.Substring(0, next) + result;
                }
                else if (next > 0)
                {
                    next--;
                    result = text[next] + result;
                }
            }
            return result;
        }
    }
}
