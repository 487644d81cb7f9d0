/*
 * Hosts the control in a shown form and drives it as a user would, by clicking Send or moving
 * focus, while Answering closes any message boxes this raises and collects their texts. xUnit
 * builds a new instance per test, so each test starts with a fresh form and control, and Dispose
 * releases the form. With localhost as the SMTP server, sending fails, so the tests check error
 * marks and message boxes rather than delivered mail.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CyteVelEmail.Tests
{
    /// <summary>
    /// The control's own checks, hosted in a form and sending to localhost, where no SMTP server
    /// listens in these tests.
    /// </summary>
    public class CyteVelEmailTests : IDisposable
    {
        private readonly Form host = new Form();
        private readonly CyteVelEmail control = new CyteVelEmail { SendTo = "support@product-site.example", SmtpClient = "localhost", Subject = "Support" };

        public CyteVelEmailTests()
        {
            host.Controls.Add(control);
            // Showing the form creates the handles that the focus moves in the leaving test need.
            host.Show();
        }

        public void Dispose()
        {
            host.Dispose();
        }

        /// <summary>Runs step, closing each message box (Mono's MessageBoxForm) that it opens; returns their texts.</summary>
        private static List<string> Answering(Action step)
        {
            var texts = new List<string>();
            // A Windows Forms timer ticks through the message loop, which a modal message box
            // keeps running, so ticks still arrive while step is blocked.
            using (var timer = new Timer { Interval = 50 })
            {
                timer.Tick += (sender, e) =>
                {
                    // ToList copies the matches first, since closing a form changes OpenForms
                    // during the loop.
                    foreach (Form open in Application.OpenForms.Cast<Form>().Where(f => f.GetType().Name == "MessageBoxForm").ToList())
                    {
                        texts.Add((string)open.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(open));
                        open.Close();
                    }
                };
                timer.Start();
                step();
            }
            return texts;
        }

        [Fact]
        public void AnEmptyMessageOrFromIsMarkedAndNothingIsSent()
        {
            control.txtFrom.Text = "buyer@example.com";
            Assert.Empty(Answering(() => control.btnSend.PerformClick()));
            Assert.NotEmpty(control.EP1.GetError(control.txtMessage));

            control.txtFrom.Text = "";
            control.txtMessage.Text = "Hello";
            Assert.Empty(Answering(() => control.btnSend.PerformClick()));
            Assert.NotEmpty(control.EP1.GetError(control.txtFrom));
        }

        [Fact]
        public void AFromWithoutAtAndDotIsRefusedOnLeaving()
        {
            host.ActiveControl = control.txtFrom;
            control.txtFrom.Text = "buyer-at-example";
            Assert.Equal(new[] { "Please enter a valid email address" }, Answering(() => host.ActiveControl = control.txtMessage));

            host.ActiveControl = control.txtFrom;
            control.txtFrom.Text = "buyer@example.com";
            Assert.Empty(Answering(() => host.ActiveControl = control.txtMessage));
        }

        [Fact]
        public void WithNoSmtpServerTheFailureIsShownAndTheBoxesKept()
        {
            control.txtFrom.Text = "buyer@example.com";
            control.txtMessage.Text = "Hello";
            // Exactly one box appears, and both inputs keep their text.
            Assert.Single(Answering(() => control.btnSend.PerformClick()));
            Assert.Equal("buyer@example.com", control.txtFrom.Text);
            Assert.Equal("Hello", control.txtMessage.Text);
        }
    }
}
