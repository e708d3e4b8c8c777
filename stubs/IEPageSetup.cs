/*
 * Stands in for IEPageSetup.PageSetup, the scope PrintWebBrowser holds around IE's print and
 * print-preview dialogs: it swaps IE's page header and footer for the report's own (empty) ones
 * in the current user's registry and puts the user's back when disposed.
 */
using System;
using Microsoft.Win32;

namespace IEPageSetup
{
    public class PageSetup : IDisposable
    {
        private const string KeyName = @"Software\Microsoft\Internet Explorer\PageSetup";
        private static readonly string[] Names = { "header", "footer" };

        // What was there before, null where a value was missing.
        private readonly object[] m_saved = new object[Names.Length];

        public PageSetup()
        {
            using (var key = Registry.CurrentUser.CreateSubKey(KeyName))
            {
                for (int i = 0; i < Names.Length; i++)
                {
                    m_saved[i] = key.GetValue(Names[i]);
                    key.SetValue(Names[i], "");
                }
            }
        }

        public void Dispose()
        {
            using (var key = Registry.CurrentUser.CreateSubKey(KeyName))
            {
                for (int i = 0; i < Names.Length; i++)
                {
                    if (null == m_saved[i])
                        key.DeleteValue(Names[i], false);
                    else
                        key.SetValue(Names[i], m_saved[i]);
                }
            }
        }
    }
}
