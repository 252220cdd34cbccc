/*
 * Tests MiteTro, which mails an invitation with a PDF attachment to each address in table
 * invitations_webinaire. GMAIL_OUTBOX is pointed at a folder of the run, and the .eml files found
 * there are read back. The expected recipients come from the table itself. Without the attachment,
 * the run must fail before any mail file appears.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using MimeKit;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>MiteTro against the local MariaDB (DSN UIPATH_MYSQL) that .ci/run sets up.</summary>
    public class MiteTroTests
    {
        [Fact]
        public void SendsTheInvitationWithItsAttachmentToEachRowOfTheTable()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "101_MiteTro/src/Invitation_Webinaire_IA.pdf");

            var (exitCode, output) = RunWithOutbox(robot);

            Assert.Equal(0, exitCode);
            var recipients = Recipients();
            Assert.NotEmpty(recipients);
            var messages = Directory.GetFiles(robot.PathOf("outbox"), "*.eml").Select(f => MimeMessage.Load(f)).ToList();
            // Both sides are sorted, so send order does not matter, but each address must get
            // exactly one mail and each mail must have a single recipient.
            Assert.Equal(recipients.OrderBy(r => r), messages.Select(m => m.To.Mailboxes.Single().Address).OrderBy(r => r));
            foreach (var message in messages)
            {
                Assert.Equal("Invitation Webinaire IA", message.Subject);
                Assert.Contains("invitation à notre webinaire", message.TextBody);
                Assert.Equal("Invitation_Webinaire_IA.pdf", message.Attachments.OfType<MimePart>().Single().FileName);
            }
            Assert.Contains("Mail : " + recipients[0], output);
            Assert.EndsWith("Fin de traitement", output.TrimEnd());
        }

        [Fact]
        public void AMissingAttachmentStopsTheRunBeforeAnyMailIsSent()
        {
            using var robot = new Robot();

            var (exitCode, output) = RunWithOutbox(robot);

            Assert.Equal(1, exitCode);
            Assert.Contains("Invitation_Webinaire_IA.pdf", output);
            Assert.DoesNotContain("Fin de traitement", output);
            // The outbox folder may not exist when nothing was sent, so a missing folder counts as
            // empty.
            Assert.Empty(Directory.Exists(robot.PathOf("outbox")) ? Directory.GetFiles(robot.PathOf("outbox")) : Array.Empty<string>());
        }

        private static (int ExitCode, string Output) RunWithOutbox(Robot robot)
        {
            // The previous value is kept and restored in finally, so the variable is put back even
            // if the run throws.
            var setting = Environment.GetEnvironmentVariable("GMAIL_OUTBOX");
            Environment.SetEnvironmentVariable("GMAIL_OUTBOX", robot.PathOf("outbox"));
            try
            {
                return robot.Run("MiteTro_Main");
            }
            finally
            {
                Environment.SetEnvironmentVariable("GMAIL_OUTBOX", setting);
            }
        }

        /// <summary>
        /// Ordered by id, so recipients[0] is the first row, whose Mail line the output must show.
        /// </summary>
        private static List<string> Recipients() =>
            Database.Query("select mail from invitations_webinaire order by id").Rows.Cast<DataRow>().Select(r => (string)r[0]).ToList();
    }
}
