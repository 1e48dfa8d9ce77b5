/*
 * Lazily yields a control and all its descendants depth first, using an explicit stack instead of
 * recursion. The root comes out first. Each control's children are pushed in collection order, so
 * siblings come out last child first.
 */
using System.Collections.Generic;
using System.Linq;

namespace System.Windows.Forms
{
    public static class FormExtensions
    {
        public static IEnumerable<Control> GetAllChildren(this Control root)
        {
            var stack = new Stack<Control>();
            stack.Push(root);
            while (stack.Any())
            {
                var next = stack.Pop();
                foreach (Control child in next.Controls)
                    stack.Push(child);
                yield return next;
            }
        }
    }
}
