/*
 * Implements a Windows Forms user control that sends the sender address and message typed into its
 * two text boxes as an email over SMTP. The host sets the recipient, SMTP host and subject through
 * the browsable SendTo, SmtpClient and Subject properties. Clicking Send runs btnSend_Click, which
 * checks that both boxes are non-empty before calling sendmail. sendmail builds the message, sends
 * it and, on success, clears the boxes and any error icons. The From box's Validating handler
 * keeps focus in that box while its text is non-empty and lacks an "@" or a ".".
 */
namespace CyteVelEmail
{
    [System.Drawing.ToolboxBitmap("C:\\Documents and Settings\\Fenmenix\\My Documents\\Visual Studio 2005\\Controls\\CyteVelEmail\\CyteVelEmail\\ei0021-16.bmp")]
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class CyteVelEmail : System.Windows.Forms.UserControl
    {

        [System.Diagnostics.DebuggerNonUserCode()]
        public CyteVelEmail()
        {
            // InitializeComponent assigns btnSend and txtFrom through their property setters, and
            // those setters attach the Click and Validating handlers.
            InitializeComponent();
        }

        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // components holds the ErrorProvider created in InitializeComponent, so disposing it
            // also releases EP1.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        [System.Runtime.CompilerServices.AccessedThroughProperty("btnSend")]
        private System.Windows.Forms.Button _btnSend;

        [System.Runtime.CompilerServices.AccessedThroughProperty("txtFrom")]
        private System.Windows.Forms.TextBox _txtFrom;

        [System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox1")]
        private System.Windows.Forms.GroupBox _GroupBox1;

        [System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox2")]
        private System.Windows.Forms.GroupBox _GroupBox2;

        [System.Runtime.CompilerServices.AccessedThroughProperty("txtMessage")]
        private System.Windows.Forms.TextBox _txtMessage;

        [System.Runtime.CompilerServices.AccessedThroughProperty("EP1")]
        private System.Windows.Forms.ErrorProvider _EP1;

        internal virtual System.Windows.Forms.Button btnSend
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnSend; }
            [System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The handler is detached from the old button before the new one is stored, so
                // replacing the button leaves exactly one Click subscription on the current
                // button.
                if (_btnSend != null)
                {
                    _btnSend.Click -= btnSend_Click;
                }
                _btnSend = value;
                if (_btnSend != null)
                {
                    _btnSend.Click += btnSend_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox txtFrom
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _txtFrom; }
            [System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // This follows the same swap pattern as btnSend: Validating moves from the old
                // text box to the new one.
                if (_txtFrom != null)
                {
                    _txtFrom.Validating -= txtFrom_Validating;
                }
                _txtFrom = value;
                if (_txtFrom != null)
                {
                    _txtFrom.Validating += txtFrom_Validating;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GroupBox1; }
            [System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _GroupBox1 = value; }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GroupBox2; }
            [System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _GroupBox2 = value; }
        }

        internal virtual System.Windows.Forms.TextBox txtMessage
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _txtMessage; }
            [System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _txtMessage = value; }
        }

        internal virtual System.Windows.Forms.ErrorProvider EP1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EP1; }
            [System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _EP1 = value; }
        }
        private string m_Subject;

        /// <summary> 
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// This holds the host name passed to the SmtpClient constructor in sendmail, and it stays
        /// null until the host sets it.
        /// </summary>
        private string m_SmtpClient;

        private string m_SendTo;

        /// <summary>
        /// The recipient comes only from this property, never from the UI; if it is left unset, the
        /// MailMessage constructor throws, and sendmail reports that exception.
        /// </summary>
        [System.ComponentModel.Description("Enter the address the emails will be sent to."), System.ComponentModel.DisplayName("Send To Address"), System.ComponentModel.Browsable(true)]
        public string SendTo
        {
            get { return m_SendTo; }
            set { m_SendTo = value; }
        }

        [System.ComponentModel.DisplayName("SmtpClient Address"), System.ComponentModel.Description("Enter the SmtpClient Address you are using."), System.ComponentModel.Browsable(true)]
        public string SmtpClient
        {
            get { return m_SmtpClient; }
            set { m_SmtpClient = value; }
        }

        [System.ComponentModel.DisplayName("Subject"), System.ComponentModel.Description("Enter the hidden subject line for each email."), System.ComponentModel.Browsable(true)]
        public string Subject
        {
            get { return m_Subject; }
            set { m_Subject = value; }
        }

        public void sendmail()
        {
            try
            {
                // Both the message and the client are disposed after Send, even when Send throws;
                // a throw skips the success box and the clearing below.
                using (System.Net.Mail.MailMessage newMsg = new System.Net.Mail.MailMessage(txtFrom.Text, m_SendTo, m_Subject, txtMessage.Text))
                using (System.Net.Mail.SmtpClient c = new System.Net.Mail.SmtpClient(m_SmtpClient))
                    c.Send(newMsg);
                System.Windows.Forms.MessageBox.Show("Email Sent Successfully", "Thank You", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk);
                txtMessage.Clear();
                txtFrom.Clear();
                // This removes the icons that btnSend_Click set on the text boxes; otherwise they
                // stay until a send succeeds.
                EP1.Clear();

            }
            catch (System.Exception ex)
            {
                // Every failure, such as a malformed address or an unreachable host, is only shown
                // in a message box, so callers of sendmail see no exception and the typed text is
                // kept for a retry.
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }

        }

        private void btnSend_Click(object sender, System.EventArgs e)
        {
            try
            {
                // error checking
                if (txtMessage.TextLength == 0)
                {
                    // The message is checked before the sender, so when both boxes are empty only
                    // txtMessage gets the icon and focus.
                    EP1.SetError(txtMessage, "You have not entered a message");
                    txtMessage.Focus();
                    return;
                }

                // TextLength counts characters, so text made only of spaces passes this check.
                if (txtFrom.TextLength == 0)
                {
                    EP1.SetError(txtFrom, "You have not entered an email address");
                    txtFrom.Focus();
                    return;
                }

                // send the mail
                sendmail();
            }
            catch (System.Exception ex)
            {
                // sendmail catches its own exceptions, so this catch only sees failures from the
                // checks above.
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        private void txtFrom_Validating(object sender, System.ComponentModel.CancelEventArgs e)
        {
            if ((txtFrom.Text.Contains("@") && txtFrom.Text.Contains(".")) || txtFrom.Text.Length == 0)
            {
                return;
            }
            else
            {
                // Turning HideSelection off keeps the selected bad text highlighted while the
                // message box has focus, and it is turned back on afterward.
                txtFrom.HideSelection = false;
                txtFrom.SelectAll();
                System.Windows.Forms.MessageBox.Show("Please enter a valid email address", "Input Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error);
                txtFrom.HideSelection = true;
                // Cancelling keeps focus in txtFrom until its text passes the test or is cleared.
                e.Cancel = true;
            }

        }
    }
}
