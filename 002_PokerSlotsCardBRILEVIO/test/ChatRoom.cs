// Test helper: opens Form1 as Main does, on a chat transcript the test writes, with the
// chat-client stand-in from stubs/ (LD_LIBRARY_PATH) and a display (DISPLAY).
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace PokerSlotsCardBRILEVIO.Tests
{
    internal static class ChatRoom
    {
        internal static readonly string Chat = Path.Combine(Path.GetTempPath(), "pokerslotscardbrilevio-test-chat.txt");

        /// <summary>Writes the transcript (null: the client is not running) and shows a new card.</summary>
        internal static Form1 Open(string transcript, string avatars = "Alice,Bob", string buttons = "")
        {
            if (transcript == null) File.Delete(Chat); else File.WriteAllText(Chat, transcript);
            Environment.SetEnvironmentVariable("VZ_CHAT", Chat);
            Environment.SetEnvironmentVariable("VZ_AVATARS", avatars);
            Environment.SetEnvironmentVariable("VZ_BUTTONS", buttons);
            var card = new Form1();
            card.Show();
            Application.DoEvents();
            return card;
        }

        /// <summary>Adds lines to the transcript as the host would send them.</summary>
        internal static void Host(params string[] lines)
        {
            File.AppendAllText(Chat, string.Join("\r\n", lines) + "\r\n");
        }

        internal static string[] Transcript()
        {
            return File.ReadAllLines(Chat);
        }

        /// <summary>A control that Form1 keeps in a private field only.</summary>
        internal static T Get<T>(Form1 card, string name)
        {
            return (T)typeof(Form1).GetField("_" + name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(card);
        }

        /// <summary>Clicks a label or picture, which have no PerformClick.</summary>
        internal static void ClickOn(Control target)
        {
            typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(target, new object[] { EventArgs.Empty });
        }

        /// <summary>Runs the action, answers each message box it shows, and returns their texts.</summary>
        internal static List<string> Answering(DialogResult answer, Action action)
        {
            var shown = new List<string>();
            using (var timer = new Timer { Interval = 50 })
            {
                timer.Tick += (sender, e) =>
                {
                    foreach (Form box in Application.OpenForms.Cast<Form>().Where(form => !(form is Form1)).ToList())
                    {
                        shown.Add((string)box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(box));
                        box.DialogResult = answer;
                    }
                };
                timer.Start();
                action();
            }
            return shown;
        }
    }
}
