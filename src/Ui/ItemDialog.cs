/*
 * Edits one watched Item in place and writes it through App.Data.SaveItem only once Save's checks
 * pass; Cancel writes nothing. For a host, Save checks the port range, refuses a port another item
 * already watches under the same name, and resets NextCheck in the stored state when the port or
 * protocol changed. The alert flags are nullable: null follows the group's settings, and a value
 * overrides them.
 */
using System.Windows;
using System.Windows.Controls;
using Almanac.Core;

namespace Almanac.Ui;

/// <summary>
/// Editing one watched item: its group and owner, and, for a host, its port and how the TLS
/// session starts. The port cannot be changed to one already watched for the same host name.
/// </summary>
public sealed class ItemDialog : Dialog
{
    /// <summary>
    /// The order must match the picker's option values 0 to 5, because proto.Value indexes this
    /// array.
    /// </summary>
    static readonly string[] Protos = ["auto", "tls", "smtp", "imap", "pop3", "ftp"];

    public ItemDialog(Window owner, Item item) : base(owner, "Edit " + Names.Display(item.Label), 640)
    {
        var group = Kit.Input(initial: item.Group);
        var who = Kit.Input(initial: item.Owner);
        var note = Kit.Input(initial: item.Note);
        var port = Kit.Input(90, item.Port.ToString());
        var proto = new Picker(250);
        // IndexOf returns -1 for an unknown protocol, and Math.Max turns that into 0, "auto".
        proto.SetOptions([("Decide by the port", 0L), ("TLS from the first byte", 1L), ("SMTP with STARTTLS", 2L), ("IMAP with STARTTLS", 3L),
            ("POP3 with STLS", 4L), ("FTP with AUTH TLS", 5L)], Math.Max(0, Array.IndexOf(Protos, item.Proto)));

        // Where this item's alerts go: following its group, or its own. Per-item switches only
        // apply once chosen; otherwise the group's settings decide.
        bool own = item.Toast != null || item.Email != null || item.Webhook != null;
        // A blank Item carrying only the group gives the group's or the default channels, ignoring
        // this item's own flags, so each box starts from the item's flag or else from what the
        // group gives.
        var effective = App.Data.LoadSettings().ChannelsFor(new Item { Group = item.Group });
        var toast = Kit.Check("Windows notification"); toast.IsChecked = item.Toast ?? effective.Toast;
        var email = Kit.Check("Email"); email.IsChecked = item.Email ?? effective.Email;
        var hook = Kit.Check("Webhooks"); hook.IsChecked = item.Webhook ?? effective.Webhook;
        var boxes = Kit.Line2(toast, email, hook);
        boxes.Visibility = own ? Visibility.Visible : Visibility.Collapsed;
        // Switching only changes the visibility of the boxes; nothing is written to the item until
        // Save.
        var channels = Kit.Pills([("Follow its group", 0), ("Choose for this item", 1)], own ? 1 : 0, v =>
        {
            own = v == 1;
            boxes.Visibility = own ? Visibility.Visible : Visibility.Collapsed;
        });

        var error = Kit.T("", 12.5, Kit.Bad, wrap: true);
        var save = Kit.Btn("Save", () =>
        {
            if (item.IsHost)
            {
                // Accepts 1 to 65535 only; for example, "0", "70000" and "abc" are all refused.
                if (!int.TryParse(port.Text.Trim(), out int newPort) || newPort is < 1 or > 65535)
                {
                    error.Text = $"\"{port.Text}\" is not a port number.";
                    port.Focus();
                    return;
                }
                // Only a changed port is checked. The item itself is excluded by Id, and the key
                // is built in the same "host|name|port" form that AddDialog uses.
                if (newPort != item.Port && App.Data.Items().Any(x => x.Id != item.Id && x.Key == $"host|{item.Name}|{newPort}"))
                {
                    error.Text = $"{item.Name}:{newPort} is already being watched.";
                    return;
                }
                // A changed port or protocol resets the stored NextCheck to 0, so the next check
                // is not timed by the old endpoint's schedule. An item with no state yet is left
                // alone.
                if (newPort != item.Port || Protos[proto.Value] != item.Proto)
                {
                    var state = App.Data.State(item.Id);
                    if (state != null) { state.NextCheck = 0; App.Data.SetState(state); }
                }
                item.Port = newPort;
                item.Proto = Protos[proto.Value];
            }
            item.Group = group.Text.Trim();
            item.Owner = who.Text.Trim();
            item.Note = note.Text.Trim();
            // Following the group writes null to all three flags, so the group's settings decide
            // again.
            item.Toast = own ? toast.IsChecked == true : null;
            item.Email = own ? email.IsChecked == true : null;
            item.Webhook = own ? hook.IsChecked == true : null;
            App.Data.SaveItem(item);
            DialogResult = true;
        });
        var cancel = Kit.Btn("Cancel", Close, quiet: true);
        save.IsDefault = true;
        cancel.IsCancel = true;

        var rest = new List<UIElement> { Kit.Row(14, [1, 1], [Kit.Field("Group", group), Kit.Field("Owner", who)]), Kit.Field("Note", note) };
        if (item.IsHost) rest.Add(Kit.Line2(Kit.Field("Port", port), Kit.Field("How the TLS session starts", proto)));
        rest.Add(Kit.Titled("Alerts about this item go by", Kit.Stack(10, channels, boxes,
            Kit.T("Following the group means the switches on the Alerts page decide, for this item's group or, with no group, the default.", 11.5, Kit.Faint, wrap: true))));
        rest.Add(error);
        rest.Add(Kit.Line2(save, cancel));
        Put(Kit.Stack(14, rest.ToArray()));
    }
}
