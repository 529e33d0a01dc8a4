/*
 * Splits path strings by scanning backward for the last separator and the last dot; GetName and
 * GetFullName cut off GetPath's prefix, and RemoveExtension cuts off GetExtension's suffix.
 */
using Microsoft.VisualBasic;
using System;

namespace System_Helper
{
    public static class filenamehandling
    {
        public static string GetName(string Full)
        {
            int pathLength = GetPath(Full).Length;
            return RemoveExtension(Full.Substring(pathLength));
        }
        public static string GetExtension(string Full)
        {
            // IndexOf finds the first dot at or after start, so the first hit as start falls is
            // the last dot: "a.b.txt" gives ".txt".
            for (int start = Full.Length - 1; start >= 0; start--)
            {
                int dotIndex = Full.IndexOf(".", start);
                if (dotIndex > -1) return Full.Substring(dotIndex);
            }
            return "";
        }
        public static string RemoveExtension(string Full)
        {
            int nameLength = Full.Length - GetExtension(Full).Length;
            return Full.Substring(0, nameLength);
        }
        public static string GetFullName(string Full) => Full.Substring(GetPath(Full).Length);
        public static string GetPath(string Full)
        {
            // A slash becomes a backslash but the length still equals the prefix's, so "a/b.txt"
            // gives "a\" and callers cut two characters.
            for (int index = Full.Length - 1; index >= 0; index--) if (Full.Substring(index, 1) == @"\" || Full.Substring(index, 1) == "/") return Full.Substring(0, index) + @"\";
            return "";
        }
    }
}
