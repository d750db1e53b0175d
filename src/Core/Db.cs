/*
 * Keeps all of the app's stored data in one SQLite file behind a single connection, and every read
 * and write goes through Cmd while holding one lock. Rows are stored as JSON text and turned back
 * into Core types by From and To. A parse failure gives null, and callers fall back to a new
 * object. Observations are recorded as time ranges (first_seen and last_seen), not as one row per
 * check. Writes that other processes should notice end with Touch, which raises the "rev" counter.
 */
using System.Data.Common;
using System.IO;
using System.Text.Json;
using Microsoft.Data.Sqlite;

namespace Almanac.Core;

//  One SQLite file holds everything: the watched items, what was last seen about each, the history of
//  things that changed or went wrong, the alerts, the saved credentials and the settings.  Batch() wraps
//  many small writes in one transaction (commits are the expensive part of SQLite).  Rows come back as
//  Core types, so every reader gets the same shapes.
public sealed class Db : IDisposable
{
  /// <summary>
  /// The one connection shared by every method; the lock on _gate makes sure only one thread uses
  /// it at a time.
  /// </summary>
  readonly SqliteConnection _c;
  /// <summary>
  /// The lock is re-entrant, so Batch, SaveItem, SeeCert and the others can hold it while calling
  /// Exec, Scalar and Query, which take it again.
  /// </summary>
  readonly object _gate = new();

  public Db()
  {
    Paths.EnsureDataDir();
    // Creates the data directory first, because SQLite creates the database file but not missing
    // folders.
    _c = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = Paths.DbFile }.ToString());
    _c.Open();
    // WAL lets readers in other processes keep going while this one writes, and busy_timeout makes
    // a locked database wait up to 5000 ms before failing.
    Exec("PRAGMA journal_mode=WAL; PRAGMA synchronous=NORMAL; PRAGMA busy_timeout=5000;");
    // Every statement is IF NOT EXISTS, so running this on each start is harmless once the tables
    // already exist.
    Exec(@"CREATE TABLE IF NOT EXISTS items (id INTEGER PRIMARY KEY AUTOINCREMENT, config TEXT NOT NULL, created INTEGER NOT NULL);
CREATE TABLE IF NOT EXISTS istate (item_id INTEGER PRIMARY KEY, value TEXT NOT NULL);
CREATE TABLE IF NOT EXISTS certs (id INTEGER PRIMARY KEY AUTOINCREMENT, item_id INTEGER NOT NULL, sha256 TEXT NOT NULL, first_seen INTEGER NOT NULL, last_seen INTEGER NOT NULL, data TEXT NOT NULL);
CREATE INDEX IF NOT EXISTS certs_item ON certs (item_id, first_seen);
CREATE TABLE IF NOT EXISTS regs (id INTEGER PRIMARY KEY AUTOINCREMENT, item_id INTEGER NOT NULL, first_seen INTEGER NOT NULL, last_seen INTEGER NOT NULL, data TEXT NOT NULL);
CREATE INDEX IF NOT EXISTS regs_item ON regs (item_id, first_seen);
CREATE TABLE IF NOT EXISTS dns (id INTEGER PRIMARY KEY AUTOINCREMENT, item_id INTEGER NOT NULL, first_seen INTEGER NOT NULL, last_seen INTEGER NOT NULL, data TEXT NOT NULL);
CREATE INDEX IF NOT EXISTS dns_item ON dns (item_id, first_seen);
CREATE TABLE IF NOT EXISTS changes (id INTEGER PRIMARY KEY AUTOINCREMENT, item_id INTEGER NOT NULL, ts INTEGER NOT NULL, kind TEXT NOT NULL, title TEXT NOT NULL, detail TEXT NOT NULL DEFAULT '');
CREATE INDEX IF NOT EXISTS changes_item ON changes (item_id, ts);
CREATE TABLE IF NOT EXISTS alerts (id INTEGER PRIMARY KEY AUTOINCREMENT, ts INTEGER NOT NULL, item_id INTEGER NOT NULL, kind TEXT NOT NULL, title TEXT NOT NULL, message TEXT NOT NULL,
    toast INTEGER NOT NULL, bad INTEGER NOT NULL DEFAULT 0, shown INTEGER NOT NULL DEFAULT 0, sent TEXT NOT NULL DEFAULT '');
CREATE TABLE IF NOT EXISTS secrets (key TEXT PRIMARY KEY, value BLOB NOT NULL);
CREATE TABLE IF NOT EXISTS state (key TEXT PRIMARY KEY, value TEXT NOT NULL);");
  }

  public void Dispose() => _c.Dispose();

  SqliteCommand Cmd(string sql, params (string Name, object? Value)[] args)
  {
    var c = _c.CreateCommand();
    c.CommandText = sql;
    // While Batch is running, every command must be attached to the open transaction, because
    // Microsoft.Data.Sqlite rejects commands on a connection that has one pending.
    c.Transaction = _tx;
    // A null value becomes DBNull, since a parameter holding plain null is not sent as SQL NULL.
    foreach (var (name, value) in args) c.Parameters.AddWithValue(name, value ?? DBNull.Value);
    return c;
  }

  void Exec(string sql, params (string Name, object? Value)[] args)
  {
    lock (_gate) { using var c = Cmd(sql, args); c.ExecuteNonQuery(); }
  }

  //  One transaction around a batch of writes.
  SqliteTransaction? _tx;
  /// <summary>
  /// If work throws, Commit is never reached and disposing tx rolls back every write made inside
  /// it. _tx is cleared either way, so later commands run outside any transaction.
  /// </summary>
  public void Batch(Action work)
  {
    lock (_gate)
    {
      using var tx = _c.BeginTransaction();
      _tx = tx;
      try { work(); tx.Commit(); }
      finally { _tx = null; }
    }
  }

  long Scalar(string sql, params (string Name, object? Value)[] args)
  {
    // Gives 0 when there is no row, or when the value is NULL or not an integer. For example,
    // SeeCert reads 0 as "no earlier row".
    lock (_gate) { using var c = Cmd(sql, args); return c.ExecuteScalar() is long n ? n : 0; }
  }

  List<T> Query<T>(string sql, Func<SqliteDataReader, T> map, params (string Name, object? Value)[] args)
  {
    var list = new List<T>();
    lock (_gate)
    {
      using var c = Cmd(sql, args);
      using var r = c.ExecuteReader();
      while (r.Read()) list.Add(map(r));
    }
    return list;
  }

  static T? From<T>(string json) where T : class
  {
    // Any malformed or mismatched JSON gives null instead of an exception, so one bad row cannot
    // break a whole list.
    try { return JsonSerializer.Deserialize<T>(json, Json); } catch { return null; }
  }
  static string To<T>(T value) => JsonSerializer.Serialize(value, Json);

  //  --- Meta ------------------------------------------------------------------

  //  Small bits the app remembers about itself, stored as JSON under a key.
  static readonly JsonSerializerOptions Json = new() { IncludeFields = true };
  /// <summary>
  /// The upsert keeps a single row per key, and writing the same key again replaces the stored
  /// JSON.
  /// </summary>
  public void SetState<T>(string key, T value) => Exec(
    "INSERT INTO state (key, value) VALUES (@k, @v) ON CONFLICT(key) DO UPDATE SET value = excluded.value",
    ("@k", key), ("@v", To(value)));
  public T? GetState<T>(string key) where T : class
  {
    var raw = Query(
      "SELECT value FROM state WHERE key = @k", r => r.GetString(0), ("@k", key)).FirstOrDefault();
    return raw == null ? null : From<T>(raw);
  }
  public long GetNumber(string key)
  {
    var raw = Query("SELECT value FROM state WHERE key = @k", r => r.GetString(0), ("@k", key)).FirstOrDefault();
    // A missing key or non-numeric text gives 0.
    return long.TryParse(raw, out var n) ? n : 0;
  }
  public void SetNumber(string key, long value) => Exec(
    "INSERT INTO state (key, value) VALUES (@k, @v) ON CONFLICT(key) DO UPDATE SET value = excluded.value",
    ("@k", key), ("@v", value.ToString()));

  //  Settings live under one key; group names are matched without regard to case.
  public Settings LoadSettings()
  {
    var s = GetState<Settings>("settings") ?? new Settings();
    // Copies the deserialized groups into a dictionary that ignores case, so "Ops" and "ops" find
    // the same entry.
    s.Groups = new Dictionary<string, Chan>(s.Groups, StringComparer.OrdinalIgnoreCase);
    return s;
  }
  public void SaveSettings(Settings s) { SetState("settings", s); Touch(); }

  //  A revision number that moves every time something changes, so another process can tell
  //  that something was written without anyone sending it a message: it just reads this number.
  public long Rev => GetNumber("rev");
  /// <summary>
  /// The first call stores '1', and each later call adds one to the stored text, for example '4'
  /// becomes '5', all inside SQLite in one statement.
  /// </summary>
  public void Touch() => Exec("INSERT INTO state (key, value) VALUES ('rev', '1') ON CONFLICT(key) DO UPDATE SET value = CAST(CAST(value AS INTEGER) + 1 AS TEXT)");

  //  --- Secrets -----------------------------------------------------------------

  //  Saved credentials, encrypted before they are stored.
  public void SetSecret(string key, string value)
  {
    // A null or empty value removes the saved credential instead of storing an empty one.
    if (string.IsNullOrEmpty(value)) { Exec("DELETE FROM secrets WHERE key = @k", ("@k", key)); return; }
    Exec("INSERT INTO secrets (key, value) VALUES (@k, @v) ON CONFLICT(key) DO UPDATE SET value = excluded.value",
      ("@k", key), ("@v", Secrets.Protect(value)));
  }
  public string GetSecret(string key)
  {
    lock (_gate)
    {
      using var c = Cmd("SELECT value FROM secrets WHERE key = @k", ("@k", key));
      // When the key has no row, ExecuteScalar returns null and that null is what Unprotect
      // receives.
      return Secrets.Unprotect(c.ExecuteScalar() as byte[]);
    }
  }
  /// <summary>
  /// Answers from the row count alone, without decrypting anything.
  /// </summary>
  public bool HasSecret(string key) => Scalar("SELECT count(*) FROM secrets WHERE key = @k", ("@k", key)) > 0;

  //  --- Things to watch ----------------------------------------------------------

  static Item ReadItem(SqliteDataReader r)
  {
    // The id and created columns override whatever the JSON held. This matters because a new
    // item's config is written while its Id is still 0.
    var i = From<Item>(r.GetString(1)) ?? new Item();
    i.Id = r.GetInt64(0);
    i.Created = r.GetInt64(2);
    return i;
  }

  public List<Item> Items() => Query("SELECT id, config, created FROM items ORDER BY id", ReadItem);
  public Item? Item(long id) => Query("SELECT id, config, created FROM items WHERE id = @id", ReadItem,
    ("@id", id)).FirstOrDefault();

  public long SaveItem(Item i)
  {
    if (i.Id == 0)
    {
      i.Created = Fmt.Now;
      // The lock keeps the insert and last_insert_rowid together, so the id read back belongs to
      // this insert and not another thread's.
      lock (_gate)
      {
        Exec("INSERT INTO items (config, created) VALUES (@c, @t)", ("@c", To(i)), ("@t", i.Created));
        i.Id = Scalar("SELECT last_insert_rowid()");
      }
    }
    else Exec("UPDATE items SET config = @c WHERE id = @id", ("@c", To(i)), ("@id", i.Id));
    Touch();
    return i.Id;
  }

  //  Adding one that is already being watched is not an error anyone wants to handle: 0 means "did nothing".
  public long AddItem(Item i)
  {
    // Loads and parses every item to compare keys, so a duplicate is caught whatever the case of
    // the new item's Id.
    if (Items().Any(x => x.Key == i.Key)) return 0;
    i.Id = 0;
    return SaveItem(i);
  }

  public void DeleteItem(long id)
  {
    // The child rows and the item are deleted in one transaction, so either all of them go or none
    // do. The table names are fixed here and are never user input.
    Batch(() =>
    {
      foreach (var t in new[] { "istate", "certs", "regs", "dns", "changes", "alerts" })
        Exec($"DELETE FROM {t} WHERE item_id = @id", ("@id", id));
      Exec("DELETE FROM items WHERE id = @id", ("@id", id));
    });
    Touch();
  }

  //  --- Last seen ----------------------------------------------------------------

  public IState? State(long itemId)
  {
    var raw = Query("SELECT value FROM istate WHERE item_id = @id", r => r.GetString(0),
      ("@id", itemId)).FirstOrDefault();
    return raw == null ? null : From<IState>(raw);
  }

  public Dictionary<long, IState> States()
  {
    var map = new Dictionary<long, IState>();
    foreach (var (id, raw) in Query("SELECT item_id, value FROM istate",
               r => (r.GetInt64(0), r.GetString(1))))
      if (From<IState>(raw) is { } s) { s.ItemId = id; map[id] = s; }
    return map;
  }

  public void SetState(IState s)
  {
    Exec("INSERT INTO istate (item_id, value) VALUES (@id, @v) ON CONFLICT(item_id) DO UPDATE SET value = excluded.value",
      ("@id", s.ItemId), ("@v", To(s)));
    Touch();
  }

  public void SeeCert(long itemId, CertInfo c, long ts)
  {
    lock (_gate)
    {
      // Looks for the newest row with the same fingerprint, not just the newest row. If
      // certificates A, then B, then A again are seen, A's first row gets a new last_seen and no
      // third row is added.
      var last = Scalar("SELECT id FROM certs WHERE item_id = @i AND sha256 = @s ORDER BY id DESC LIMIT 1",
        ("@i", itemId), ("@s", c.Sha256));
      if (last > 0)
        Exec("UPDATE certs SET last_seen = @t, data = @d WHERE id = @id", ("@t", ts), ("@d", To(c)), ("@id", last));
      else
        Exec("INSERT INTO certs (item_id, sha256, first_seen, last_seen, data) VALUES (@i, @s, @t, @t, @d)",
          ("@i", itemId), ("@s", c.Sha256), ("@t", ts), ("@d", To(c)));
    }
  }

  public List<(long First, long Last, CertInfo Info)> Certs(long itemId) =>
    Query("SELECT first_seen, last_seen, data FROM certs WHERE item_id = @i ORDER BY first_seen DESC",
      r => (r.GetInt64(0), r.GetInt64(1), From<CertInfo>(r.GetString(2)) ?? new CertInfo()), ("@i", itemId));

  //  "Seen again" updates last_seen instead of adding a row, so frequent checks do not bury history.
  void See<T>(string table, long itemId, T value, long ts, Func<T, string> fingerprint) where T : class
  {
    lock (_gate)
    {
      var last = Query($"SELECT id, data FROM {table} WHERE item_id = @i ORDER BY id DESC LIMIT 1",
        r => (Id: r.GetInt64(0), Data: r.GetString(1)), ("@i", itemId)).FirstOrDefault();
      // Compares only with the item's newest row. So values A, B, A give three rows. A newest row
      // that fails to parse always leads to an insert.
      if (last.Id > 0 && From<T>(last.Data) is { } prev && fingerprint(prev) == fingerprint(value))
        Exec($"UPDATE {table} SET last_seen = @t, data = @d WHERE id = @id", ("@t", ts), ("@d", To(value)), ("@id", last.Id));
      else
        Exec($"INSERT INTO {table} (item_id, first_seen, last_seen, data) VALUES (@i, @t, @t, @d)",
          ("@i", itemId), ("@t", ts), ("@d", To(value)));
    }
  }

  /// <summary>
  /// Statuses are sorted, so a change in their order alone does not start a new row. Nameservers
  /// are compared in the order given.
  /// </summary>
  public void SeeReg(long itemId, RegInfo g) => See("regs", itemId, g, g.Ts,
    x => $"{x.Registrar}|{x.Created}|{x.Updated}|{x.Expiry}|{string.Join(",", x.Statuses.Order())}|{string.Join(",", x.Nameservers)}");
  /// <summary>
  /// A null list is written as "?", so an unanswered lookup and an empty answer give different
  /// fingerprints.
  /// </summary>
  public void SeeDns(long itemId, DnsInfo d) => See("dns", itemId, d, d.Ts,
    x => string.Join("|", new[] { x.Ns, x.A, x.Aaaa, x.Mx, x.Txt, x.Dmarc }.Select(l => l == null ? "?" : string.Join(",", l))));

  public List<(long First, long Last, DnsInfo Info)> DnsHistory(long itemId) =>
    Query("SELECT first_seen, last_seen, data FROM dns WHERE item_id = @i ORDER BY id DESC LIMIT 200",
      r => (r.GetInt64(0), r.GetInt64(1), From<DnsInfo>(r.GetString(2)) ?? new DnsInfo()), ("@i", itemId));
  public List<(long First, long Last, RegInfo Info)> RegHistory(long itemId) =>
    Query("SELECT first_seen, last_seen, data FROM regs WHERE item_id = @i ORDER BY id DESC LIMIT 200",
      r => (r.GetInt64(0), r.GetInt64(1), From<RegInfo>(r.GetString(2)) ?? new RegInfo()), ("@i", itemId));

  //  --- Changes and alerts ---------------------------------------------------------

  public void AddChange(long itemId, string kind, string title, string detail = "", long ts = 0) => Exec(
    "INSERT INTO changes (item_id, ts, kind, title, detail) VALUES (@i, @t, @k, @ti, @d)",
    ("@i", itemId), ("@t", ts > 0 ? ts : Fmt.Now), ("@k", kind), ("@ti", title), ("@d", detail));

  /// <summary>
  /// An itemId of 0 or less returns changes for all items. Rows with the same ts come back newest
  /// id first.
  /// </summary>
  public List<Change> Changes(long itemId, int limit = 300) => Query(
    $"SELECT id, item_id, ts, kind, title, detail FROM changes {(itemId > 0 ? "WHERE item_id = @i" : "")} ORDER BY ts DESC, id DESC LIMIT {limit}",
    r => new Change { Id = r.GetInt64(0), ItemId = r.GetInt64(1), Ts = r.GetInt64(2), Kind = r.GetString(3), Title = r.GetString(4), Detail = r.GetString(5) }, ("@i", itemId));

  public long AddAlert(AlertRow a)
  {
    lock (_gate)
    {
      // Held under the lock so that the id returned afterward is the id of this alert.
      Exec("INSERT INTO alerts (ts, item_id, kind, title, message, toast, bad) VALUES (@t, @i, @k, @ti, @m, @to, @b)",
        ("@t", a.Ts), ("@i", a.ItemId), ("@k", a.Kind), ("@ti", a.Title), ("@m", a.Message),
        ("@to", a.Toast ? 1 : 0), ("@b", a.Bad ? 1 : 0));
      return Scalar("SELECT last_insert_rowid()");
    }
  }
  /// <summary>
  /// Notes add up, separated by "; ". Starting from an empty value, "mail ok" then "push ok" gives
  /// "mail ok; push ok".
  /// </summary>
  public void NoteSent(long alertId, string note) => Exec(
    "UPDATE alerts SET sent = CASE WHEN sent = '' THEN @n ELSE sent || '; ' || @n END WHERE id = @id",
    ("@n", note), ("@id", alertId));

  const string AlertCols = "id, ts, item_id, kind, title, message, toast, bad, sent";
  static AlertRow ReadAlert(SqliteDataReader r) => new()
  {
    Id = r.GetInt64(0), Ts = r.GetInt64(1), ItemId = r.GetInt64(2), Kind = r.GetString(3), Title = r.GetString(4),
    Message = r.GetString(5), Toast = r.GetInt64(6) != 0, Bad = r.GetInt64(7) != 0, Sent = r.GetString(8)
  };

  //  Alerts not yet shown on screen; taking them marks them as shown.
  public List<AlertRow> TakeUnshownAlerts()
  {
    // Reading and marking happen under one lock, so no other call on this Db can add an alert
    // between the SELECT and the UPDATE. The update is skipped when there is nothing to mark.
    lock (_gate)
    {
      var list = Query($"SELECT {AlertCols} FROM alerts WHERE shown = 0 ORDER BY id", ReadAlert);
      if (list.Count > 0) Exec("UPDATE alerts SET shown = 1 WHERE shown = 0");
      return list;
    }
  }
  /// <summary>
  /// An itemId of 0 or less lists alerts for all items, newest first, up to the limit.
  /// </summary>
  public List<AlertRow> Alerts(int limit = 200, long itemId = 0) => Query(
    $"SELECT {AlertCols} FROM alerts {(itemId > 0 ? "WHERE item_id = @i" : "")} ORDER BY id DESC LIMIT {limit}",
    ReadAlert, ("@i", itemId));

  //  The size of the database file.
  public static long FileSize() { try { return new FileInfo(Paths.DbFile).Length; } catch { return 0; } }
}

/// <summary>
/// Public fields with defaults: Name and Why start as empty strings and Port starts at 443.
/// </summary>
public sealed class Offer
{
  public string Name = "", Why = "";
  public int Port = 443;
}
