/*
 * Test base that resets the saved settings before and after each test and opens Form1 with its
 * dialogs replaced. Tests run one at a time because they share MySettings.Default and the default
 * look and feel.
 */
using System;
using System.Collections.Generic;
using Microsoft.VisualBasic;
using My;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace IxleBex.Tests
{
    /// <summary>Resets the program's settings around each test, and opens the main window with its messages captured.</summary>
    public abstract class SettingsTest : IDisposable
    {
        protected readonly List<string> Messages = new List<string>();

        protected SettingsTest()
        {
            MySettings.Default.Reset();
        }

        public void Dispose()
        {
            MySettings.Default.Reset();
        }

        protected Form1 Open(string answer = "")
        {
            Form1 form = new Form1();
            // Answering No keeps Details from deactivating.
            form.MsgBox = (prompt, buttons) => { Messages.Add(prompt); return MsgBoxResult.No; };
            form.InputBox = prompt => answer;
            form.Show();
            return form;
        }
    }
}
