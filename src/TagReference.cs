/*
 * A caption and the integer it stands for, carried in tree nodes' Tag and in list items. Lists
 * with no DisplayMember show it through ToString, which gives the caption.
 */
namespace WinForm
{
    public class TagReference
    {
        public string Text;
        public int Value;

        public TagReference(string p_text, int p_value)
        {
            Text = p_text;
            Value = p_value;
        }

        public override string ToString()
        {
            return Text;
        }
    }
}
