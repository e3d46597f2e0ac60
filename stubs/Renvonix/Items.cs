// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;

namespace Renvonix
{
    internal static class Items
    {
        /// <summary>
        /// Finds an item of a collection by its name, or by its index counted from 1; a name that is
        /// not there throws, as the application reports an error.
        /// </summary>
        public static T Find<T>(IList<T> items, object index, Func<T, string> nameOf) where T : class
        {
            if (index is string name)
                return items.FirstOrDefault(item => nameOf(item) == name) ?? throw new ArgumentException("No item named " + name);
            return items[Convert.ToInt32(index) - 1];
        }

        public static string Numbers(IEnumerable<double> numbers) =>
            string.Join(" ", numbers.Select(number => number.ToString(CultureInfo.InvariantCulture)));
    }
}
