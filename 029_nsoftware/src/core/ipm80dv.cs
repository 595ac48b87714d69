/*
 * Implements a POP3 client on top of ipm80a7, along with small helpers that read proxy settings
 * from the current user's registry and run a PKCS7-padded symmetric cipher. Operations that talk
 * to the server go through RunAction, which allows one action at a time. Commands are sent through
 * SendCommand, which rejects any reply not starting with "+". For multi-line replies, RunAction
 * sets a phase and blocks in WaitForData while the line callback a0 consumes lines until it sets
 * the phase back to idle. During retrieval, a0 files header lines into the header and recipient
 * lists, then un-stuffs body lines and reports them with a running byte offset to the event sink.
 * The message number, cached size, headers and retrieved message are shared between accessors and
 * a0, mostly under the lock on w.
 */
namespace nsoftware.core {
internal class ipm80dv:ipm80a7 {
private const int ActionNone=0;
private const int ActionConnect=1;
private const int ActionDisconnect=2;
private const int ActionRetrieve=3;
private const int ActionDelete=4;
private const int ActionReset=5;
private const int ActionCommand=6;
private const int ActionList=7;
private const int ActionListUids=8;
private const int ActionStat=9;
private const int ActionGetSize=10;
private const int ActionGetUid=11;

private const int PhaseIdle=0;
private const int PhaseHeaders=1;
private const int PhaseBody=2;
private const int PhaseList=3;
private const int PhaseUids=4;

private const int AuthUserPass=0;
private const int AuthCramMd5=1;
private const int AuthNtlm=2;
private const int AuthApop=3;
private const int AuthPlain=4;
private const int AuthDigestMd5=5;
private const int AuthGssapi=6;

private const int SslAutomatic=0;
private const int SslImplicit=1;
private const int SslExplicit=2;

/// <summary>
/// Byte offset of the current body line within the body stream: it counts un-stuffed bytes plus 2
/// per completed line, and restarts at 0 for each retrieval.
/// </summary>
private long dataOffset=0;
/// <summary>
/// Text of the server greeting from its first "&lt;" to the end. It is set to null on each Connect
/// so APOP never reuses an earlier server's timestamp.
/// </summary>
private string apopTimestamp="";
private int currentAction=ActionNone;
/// <summary>
/// Selects how a0 treats each incoming line; WaitForData loops until a0 returns this to PhaseIdle.
/// </summary>
private int phase=PhaseIdle;
private int messageCount=0;
private long mailboxSize=0;
private int messageNumber=1;
/// <summary>
/// Controls the retrieval command: -1 gives "TOP n 0" (headers only), 0 gives RETR, and a positive
/// value gives "TOP n value". The public setter stores only values of 0 or above, so -1 is reached
/// only through am().
/// </summary>
private int maxLines=0;
private bool includeHeaders;
private string userCommand="";
private string user="";
private string password="";
private string authorizationIdentity="";
private bool autoDecodeHeaders=true;
private string lastHeaderName="";
private nsoftware.core.j2cs.ipm80h headers=new nsoftware.core.j2cs.ipm80h();
private ipm80ef message;
private int messageSize=0;
private bool atLineStart;
private bool getMessageSize;
/// <summary>
/// Limit on stored headers; -1 means no limit. Header events are raised for every header even after
/// the limit is reached.
/// </summary>
private int maxHeaders=-1;
private nsoftware.core.j2cs.ipm80h recipients=new nsoftware.core.j2cs.ipm80h();
/// <summary>
/// Index of the most recently stored header, used to tell whether a folded continuation line
/// belongs to a To or Cc header; -1 means none yet.
/// </summary>
private int lastHeaderIndex=-1;
private string messageSubject=ipm80h5.kj;
private string fromAddress=ipm80h5.kj;
private string messageDate=ipm80h5.kj;
private string ccAddress=ipm80h5.kj;
private string replyToAddress=ipm80h5.kj;
private string toAddress=ipm80h5.kj;
private ipm80g1 events=null;

// Constructs a new ipm80dv.
public ipm80dv(object a_set, object a_get):base(a_set, a_get) {
    if ( a_set is ipm80g1 ) {
        events = (ipm80g1) a_set;
    }
    e(ipm80h5.k);
    try {
        s(20000);
        u(110);
    }
    catch ( ipm80p ) {}
    base.n=110;
}

// Sets the event sink that exposes the component events where this class is being used.
public override void ch(object a_set) {
    if ( a_set is ipm80g1 ) {
        events = (ipm80g1) a_set;
    }
    base.ch(a_set);
}

public override void cb(int a_set) {
    if ( a_set == 6 ) { nk = true; }
    base.cb(a_set);
}

/// <summary>
/// Handles named configuration settings: when arg.b() is true the current value is returned as
/// text, otherwise the value is stored and an empty string is returned. Names not listed here are
/// passed to the base class.
/// </summary>
protected internal override string dk(ipm80f4 arg) {
    if ( arg.a("MaxHeaders") ) {
        if ( arg.b() ) {
            return ipm80h5.kj + maxHeaders;
        }
        maxHeaders=arg.g();
    }
    else if ( arg.a("IncludeHeaders") ) {
        if ( arg.b() ) {
            return ipm80h5.kj + includeHeaders;
        }
        includeHeaders=arg.h();
    }
    else if ( arg.a("GetMessageSize") ) {
        if ( arg.b() ) {
            return ipm80h5.kj + getMessageSize;
        }
        getMessageSize=arg.h();
    }
    else if ( arg.a("AuthorizationIdentity") ) {
        if ( arg.b() ) {
            return ipm80h5.kj + authorizationIdentity;
        }
        authorizationIdentity=arg.c();
    }
    else if ( arg.a("AutoDecodeHeaders") ) {
        if ( arg.b() ) {
            return ipm80h5.kj + q();
        }
        a(arg.h());
    }
    else {
        return base.dk(arg);
    }
    return ipm80h5.kj;
}

public void ak() {
    b(ActionConnect);
}

public void ar() {
    b(ActionDelete);
}

public void p() {
    b(ActionDisconnect);
}

public void k() {
    b(ActionReset);
}

public void y() {
    // When GetMessageSize is on, this seeds base.m[1].th with the server-reported size (one extra
    // LIST exchange via r()). a0 then subtracts each header line from it.
    base.m[1].th=getMessageSize ? r() : 0;
    b(ActionRetrieve);
}

/// <summary>
/// Fetches headers only by forcing maxLines to -1 (TOP n 0). The finally block restores the
/// caller's setting even if the retrieval throws.
/// </summary>
public void am() {
    int x=maxLines;
    maxLines=-1;
    try {
        b(ActionRetrieve);
    }
    finally
    {
        maxLines=x;
    }
}

public void s() {
    b(ActionList);
}

public void ae() {
    b(ActionListUids);
}

public string f(string a_set) {
    return ipm80ci.a(a_set);
}

public void a(nsoftware.core.j2cs.ipm80f a_set) {
    c(a_set);
    if ( base.i != null ) {
        base.g = ipm80h5.kj;
    }
}

/// <summary>
/// A null command sends nothing visible to the trail and just reads a reply, which is how
/// ReadGreeting gets the greeting. The reply lands in ny and is reported as incoming. A POP3 "-ERR"
/// or any other reply not starting with "+" raises error 171 containing the reply text.
/// </summary>
private void SendCommand(string command) {
    if ( command != null ) {
        lock ( ((ipm80h5) this).w ) {
            cm(0, command);
        }
    }
    d(command, ipm80h5.kl);
    lock ( ((ipm80h5) this).w ) {
        cm(1, ny);
    }
    if ( !(ny.StartsWith("+")) ) {
        throw new ipm80p((int)171, "POP protocol error. " + ny + ".");
    }
}

/// <summary>
/// Scans all stored headers after a retrieval. When a header name repeats, the last occurrence
/// wins.
/// </summary>
private void ParseKnownHeaders() {
    for ( int x=0 ; x < headers.a() ; x++ ) {
        ipm80d0 tmp=(ipm80d0) headers.d(x);
        if ( tmp.b("subject") ) {
            messageSubject=tmp.a();
        }
        else if ( tmp.b("from") ) {
            fromAddress=tmp.a();
        }
        else if ( tmp.b("date") ) {
            messageDate=tmp.a();
        }
        else if ( tmp.b("cc") ) {
            ccAddress=tmp.a();
        }
        else if ( tmp.b("reply-to") ) {
            replyToAddress=tmp.a();
        }
        else if ( tmp.b("to") ) {
            toAddress=tmp.a();
        }
    }
}

private void ResetMessage() {
    toAddress=replyToAddress=ccAddress=messageDate=fromAddress=messageSubject=lastHeaderName=ipm80h5.kj;
    headers.Clear();
    message=new ipm80ef();
}

/// <summary>
/// Blocks the caller by calling dk() repeatedly under the lock until a0 sets phase back to
/// PhaseIdle on the end-of-reply line. o(true) is set before the loop and o(false) after it.
/// </summary>
private void WaitForData() {
    lock ( ((ipm80h5) this).w ) {
        o(true);
        while ( phase != PhaseIdle ) {
            dk();
        }
    }
    o(false);
}

/// <summary>
/// STAT replies look like "+OK 3 1200". The count starts at index 4, and the search for the next
/// space begins at 5 because the count has at least one digit. Tracing "+OK 3 1200": x=5, the count
/// is "3", and the size is taken from index 6 as "1200". A reply without that shape makes int.Parse
/// or long.Parse throw.
/// </summary>
private void RequestStat() {
    SendCommand("STAT");
    int x=ny.IndexOf(' ', 5);
    string tmp=ipm80dm.a(ny, (int)4, (int)x);
    messageCount=int.Parse(tmp);
    tmp=ipm80dm.a(ny, x + 1);
    mailboxSize=long.Parse(tmp);
}

internal new void v() {
    base.v();
    ((ipm80h5) this).s.b();
}

public bool u() {
    return (currentAction == ActionNone);
}

/// <summary>
/// Single entry point used by the public operations; it passes the action code straight to
/// RunAction.
/// </summary>
public void b(int arg) {
    RunAction(arg);
}

/// <summary>
/// The busy check and the claim of currentAction happen together under the lock, so a second caller
/// gets error 174 instead of interleaving commands. ActionNone skips all of this and calls dm().
/// The outer finally always clears currentAction and calls bg(), even when the action throws. An
/// exception from an action still reaches the caller after that cleanup.
/// </summary>
private void RunAction(int action) {
    if ( action == ActionNone ) {
        dm();
    }
    else {
        lock ( ((ipm80h5) this).w ) {
            if ( currentAction != ActionNone ) {
                throw new ipm80p((int)174, "Busy performing current action.");
            }
            v();
            currentAction=action;
        }
        try {
            switch ( action ) {
            case ActionConnect:
                if ( !(cu()) ) {
                    Connect();
                }
                switch ( base.k ) {
                case AuthUserPass:
                    SendCommand("USER " + user);
                    SendCommand("PASS " + password);
                    break;
                case AuthCramMd5:
                    SendCommand("AUTH CRAM-MD5");
                    // The challenge is the reply text after its first space; it is decoded by
                    // ipm80dm.f, answered from user and password, and re-encoded by ipm80dm.b
                    // before being sent as the next command line.
                    string sChallenge=ipm80dm.a(ny, ny.IndexOf(" ") + 1);
                    byte[] bReply=a(ipm80dm.f(sChallenge), user, password);
                    SendCommand(ipm80dm.b(bReply));
                    break;
                case AuthNtlm:
                    SendCommand("AUTH NTLM");
                    // NTLM takes two rounds: the first message is built with an empty server
                    // token, and the second from the token in the server's "+" reply.
                    SendCommand(a("NTLM", user, password, c1(), ""));
                    SendCommand(a("NTLM", user, password, c1(), ipm80dm.a(ny, ny.IndexOf(" ") + 1)));
                    break;
                case AuthApop:
                    SendCommand("APOP " + user + " " + ApopDigest());
                    break;
                case AuthPlain:
                    ipm80fu plain=new ipm80fu();
                    plain.a(1);
                    // PLAIN sends its credentials in one line together with the AUTH command, so
                    // no extra round is needed.
                    SendCommand("AUTH PLAIN " + plain.bm(user, password, authorizationIdentity));
                    break;
                case AuthDigestMd5:
                    ipm80fb md5=new ipm80fb();
                    ((ipm80d2) md5).a(1);
                    md5.b("pop/" + ac());
                    SendCommand("AUTH DIGEST-MD5");
                    md5.a(ipm80dm.a(ny, ny.IndexOf(" ") + 1));
                    string sResp=md5.bm(user, password, authorizationIdentity);
                    // Line breaks are removed because SendCommand sends the response as one
                    // command line.
                    SendCommand(sResp.Replace("\r\n", ""));
                    break;
                case AuthGssapi:
                    string target=c2();
                    // When c2() gives no target, the Kerberos service name is built as "POP3/"
                    // plus c1().
                    if ( target == null || target.Length == 0) target="POP3/" + c1();
                    SendCommand("AUTH GSSAPI");
                    SendCommand(a("Kerberos", user, password, target, ""));
                    SendCommand(e(ipm80dm.a(ny, ny.IndexOf(" ") + 1), user));
                    break;
                }
                // Every successful login ends by refreshing messageCount and mailboxSize through
                // STAT.
                RequestStat();
                break;
            case ActionDisconnect:
                if ( cu() ) {
                    try {
                        lock ( ((ipm80h5) this).w ) {
                            cm(2, "Forcing disconnection from POP server.");
                        }
                        // QUIT is sent inside the try so that j(false) in the finally runs even
                        // when the server rejects QUIT or the connection fails.
                        SendCommand("QUIT");
                    }
                    finally
                    {
                        j(false);
                    }
                }
                break;
            case ActionReset:
                SendCommand("RSET");
                break;
            case ActionDelete:
                SendCommand("DELE " + messageNumber);
                // STAT is re-run so messageCount and mailboxSize reflect the deletion as the
                // server reports it.
                RequestStat();
                break;
            case ActionRetrieve:
                string command;
                recipients.Clear();
                lock ( ((ipm80h5) this).w ) {
                    // Cached headers, fields and message are reset under the lock, because the
                    // accessors read them under the same lock while a0 refills them.
                    ResetMessage();
                    switch ( maxLines ) {
                    case -1:
                        command="TOP " + messageNumber + " 0";
                        break;
                    case 0:
                        command="RETR " + messageNumber;
                        break;
                    default:
                        command="TOP " + messageNumber + " " + maxLines;
                        break;
                    }
                }
                SendCommand(command);
                phase=PhaseHeaders;
                dataOffset=0;
                // With IncludeHeaders on, a(0L) starts the output before any header line arrives
                // and cn(1) signals the start. Without it, EndHeaders does the same once the
                // headers end, so only the body is written. Failures from a(0L) are reported
                // through d and g rather than aborting.
                if ( includeHeaders ) {
                    if ( base.g.Length > 0 ) {
                        try {
                            ((ipm80a7) this).a(0L);
                        }
                        catch ( ipm80p ex ) {
                            ((ipm80h5) this).d(ex);
                            ((ipm80h5) this).g(ex);
                        }
                    }
                    cn(1);
                }
                WaitForData();
                // Runs after WaitForData, when all header lines have been collected, to fill the
                // subject, from, date, cc, reply-to and to fields.
                ParseKnownHeaders();
                break;
            case ActionList:
                SendCommand("LIST");
                phase=PhaseList;
                WaitForData();
                break;
            case ActionListUids:
                SendCommand("UIDL");
                phase=PhaseUids;
                WaitForData();
                break;
            case ActionStat:
                RequestStat();
                break;
            case ActionGetSize:
                SendCommand("LIST " + messageNumber);
                break;
            case ActionGetUid:
                SendCommand("UIDL " + messageNumber);
                break;
            case ActionCommand:
                if ( userCommand.Length > 0 ) {
                    SendCommand(userCommand);
                }
                break;
            }
        }
        finally
        {
            // Under the lock, when t is set, a t.a() of 201 triggers a(false, true) with errors
            // ignored, and dy() then runs for any non-null t.
            lock ( ((ipm80h5) this).w ) {
                try {
                    if ( ((ipm80h5) this).t != null ) {
                        if ( ((ipm80h5) this).t.a() == (int)201 ) {
                            try {
                                ((ipm80fk) this).a(false, true);
                            }
                            catch ( ipm80p ) {}
                        }
                        dy();
                    }
                }
                finally
                {
                    currentAction=ActionNone;
                    bg();
                }
            }
        }
    }
}

internal override void cc() {
    az=3;
}

private void Connect() {
    messageCount=0;
    mailboxSize=0;
    apopTimestamp=null;
    cm(2, "Connecting to mail server.");
    b9();
    c(1);
    bool tls=false;
    // In automatic mode, a port of 110 (from c3()) means plaintext first and then an upgrade with
    // STLS. Any other port goes straight to c4(). Implicit mode calls c4() immediately, and
    // explicit mode always upgrades with STLS. The greeting is read before STLS when upgrading,
    // and after c4() in all other cases, so it is read exactly once.
    switch ( co() ) {
    case SslAutomatic:
        if ( c3() == 110 ) {
            ReadGreeting();
            tls=true;
            SendCommand("STLS");
            c4();
        }
        else
        {
            c4();
        }
        break;
    case SslImplicit:
        c4();
        break;
    case SslExplicit:
        ReadGreeting();
        tls=true;
        SendCommand("STLS");
        c4();
        break;
    }
    if ( !(tls) ) {
        ReadGreeting();
    }
}

private void ReadGreeting() {
    SendCommand((string) null);
    int x;
    // For a greeting such as "+OK ready <123.456@host>", everything from the "<" onward becomes
    // the APOP timestamp. A greeting without "<" leaves it null, so a later APOP login fails with
    // error 10000.
    x=ny.IndexOf("<");
    if ( x > -1 ) {
        apopTimestamp=ipm80dm.a(ny, x);
    }
}

private string ApopDigest() {
    if ( apopTimestamp == null ) {
        throw new ipm80p((int)10000, "APOP timestamp not found.");
    }
    // The digest is computed over the timestamp followed directly by the password, with no
    // separator, and goes after the user name in the APOP command.
    return ipm80dm.a(8, ipm80dm.a(6, apopTimestamp + password));
}

public void a(bool arg) {
    autoDecodeHeaders=arg;
}

public bool q() {
    return autoDecodeHeaders;
}

public nsoftware.core.j2cs.ipm80h z() {
    return recipients;
}

public string ac() {
    return c1();
}

public void e(string arg) {
    al(arg);
}

public int aq() {
    return c3();
}

public void d(int arg) {
    u(arg);
}

public string w() {
    return user;
}

public void b(string arg) {
    user=arg == null?ipm80h5.kj:arg;
}

public string m() {
    return password;
}

public void g(string arg) {
    password=arg == null?ipm80h5.kj:arg;
}

/// <summary>
/// UIDL replies look like "+OK 1 abc". Searching for a space from index 4 skips the one after "+OK"
/// and finds the one after the number, so the substring starts at 6 and gives "abc". Not being
/// connected, or any failure, returns an empty string.
/// </summary>
public string ag() {
    if ( !(cu()) ) {
        return "";
    }
    try {
        RunAction(ActionGetUid);
        return ipm80dm.a(ny, ny.IndexOf(' ', 4) + 1);
    }
    catch ( System.Exception ) {
    }
    return "";
}

public int l() {
    return messageCount;
}

/// <summary>
/// Refreshes the size with STAT but swallows any failure, so the last known mailboxSize (0 after
/// Connect) is returned when the refresh fails.
/// </summary>
public long aa() {
    try {
        RunAction(ActionStat);
    }
    catch ( System.Exception ) {
    }
    return mailboxSize;
}

public int ap() {
    return messageNumber;
}

/// <summary>
/// Values below 1 become 1. Changing the number drops the cached headers, message and size, so r()
/// queries the server again for the new message.
/// </summary>
public void c(int arg) {
    lock ( ((ipm80h5) this).w ) {
        messageNumber=(arg < 1?1:arg);
        headers.Clear();
        message=null;
        messageSize=0;
    }
}

/// <summary>
/// Returns 0 when not connected. A size of 0 means "not cached", so each call repeats the "LIST n"
/// query until one succeeds. Parsing follows the same offsets as in ag(): "+OK 1 120" yields 120.
/// Failures leave the result at 0.
/// </summary>
public int r() {
    if ( !(cu()) ) {
        return (int)0;
    }
    if ( messageSize == 0 ) {
        try {
            RunAction(ActionGetSize);
            messageSize=int.Parse(ipm80dm.a(ny, ny.IndexOf(' ', 4) + 1));
        }
        catch ( System.Exception ) {}
    }
    return messageSize;
}

public int ai() {
    return maxLines;
}

public void e(int arg) {
    maxLines=arg > 0?arg:0;
}

public bool ao() {
    return includeHeaders;
}

public void b(bool arg) {
    includeHeaders=arg;
}

public void d(string arg) {
    userCommand=arg == null?ipm80h5.kj:arg;
    RunAction(ActionCommand);
}

public nsoftware.core.j2cs.ipm80h x() {
    lock ( ((ipm80h5) this).w ) {
        return headers;
    }
}

/// <summary>
/// Returns empty text before any retrieval. If message.b() throws ipm80p, the text from message.f()
/// is used instead.
/// </summary>
public string j() {
    lock ( ((ipm80h5) this).w ) {
        if ( message == null ) {
            return ipm80h5.kj;
        }
        try {
            return message.b();
        }
        catch ( ipm80p ) {
            return message.f();
        }
    }
}

/// <summary>
/// Each header is rendered as "Name: value" followed by CRLF. An entry with an empty name is
/// rendered as " value" plus CRLF.
/// </summary>
public string al() {
    string retstr="";
    for ( int x=0 ; x < headers.a() ; x++ ) {
        if ( ((ipm80d0) headers.b(x)).b().Length > 0 ) retstr+=((ipm80d0) headers.b(x)).b() + ":";
        retstr+=" " + ((ipm80d0) headers.b(x)).a() + "\r\n";
    }
    return retstr;
}

public void c(string arg) {
    ipm80a.b(headers, arg);
}

internal void a(byte[] arg) {
    message=new ipm80ef().a(arg);
}

internal byte[] ab() {
    return message == null?ipm80h5.b:message.e();
}

public string an() {
    return messageSubject;
}

public string af() {
    return fromAddress;
}

public string aj() {
    return messageDate;
}

public string n() {
    return ccAddress;
}

public string ah() {
    return replyToAddress;
}

public string t() {
    return toAddress;
}

/// <summary>
/// Forwards name, code and description to the event sink; the extra text is not passed on.
/// </summary>
public override void cl(string name, int code, string description, string extra) {
    if ( events != null ) {
        events.a(name, code, description);
    }
}

/// <summary>
/// A status of 0 is logged as "Connected."; any other status is reported as error 172 through g
/// instead of being thrown here.
/// </summary>
public override void cd(int status, string description) {
    if ( status == 0 ) {
        cm(2, "Connected.");
    }
    else
    {
        ((ipm80h5) this).g(new ipm80p((int)172, "Error communicating with server."));
    }
}

public override void ce(int status, string description) {
    if ( status == 0 ) {
        cm(2, "Disconnected.");
    }
    else
    {
        ((ipm80h5) this).g(new ipm80p((int)172, "Error communicating with server."));
    }
}

/// <summary>
/// Switches from headers to body. atLineStart is set to true so that the first body line is checked
/// for dot-stuffing. When headers are excluded, the output is started here at the body, which
/// mirrors the start done in RunAction when headers are included.
/// </summary>
private void EndHeaders() {
    if ( !(includeHeaders) ) {
        if ( base.g.Length > 0 ) {
            try {
                ((ipm80a7) this).a(0L);
            }
            catch ( ipm80p ex ) {
                ((ipm80h5) this).d(ex);
                ((ipm80h5) this).g(ex);
            }
        }
    }
    atLineStart=true;
    phase=PhaseBody;
    cn(1);
    lastHeaderIndex=-1;
}

public override void a0(byte[] data, bool eol) {
    // A lone "." while still in headers means the reply ended without a blank separator line, as
    // with "TOP n 0". EndHeaders switches to the body phase, and the switch below then treats the
    // same "." as the terminator in the body branch.
    if ( phase == PhaseHeaders && eol != false && data.Length == 1 && data[0] == 46 ) {
        EndHeaders();
    }
    switch ( phase ) {
    case PhaseIdle:
        base.a0(data, eol);
        break;
    case PhaseHeaders:
        if ( includeHeaders ) {
            try {
                a(data, eol ? ipm80h5.k : ipm80h5.b);
            }
            catch ( ipm80p ex ) {
                ((ipm80h5) this).d(ex);
                ((ipm80h5) this).g(ex);
            }
            if ( message != null ) {
                message.e(data).d(eol ? ipm80h5.k : ipm80h5.b);
            }
        }
        if ( eol ) {
            if ( data.Length == 0 ) {
                // The decrement is applied only when th is large enough, so th never goes
                // negative. Each header line removes its length plus cw().Length, and the blank
                // separator line removes cw().Length.
                if ( base.m[1].th >= cw().Length) {
                    base.m[1].th-=cw().Length;
                }
                EndHeaders();
            }
            else
            {
                if ( base.m[1].th >= data.Length + cw().Length) {
                    base.m[1].th-=data.Length + cw().Length;
                }
                string headerLine=ipm80dm.a(data);
                string key=ipm80a.b(headerLine);
                string val=ipm80a.a(headerLine);
                // When AutoDecodeHeaders is on, the value is decoded through s.d. The raw value
                // still went into the message copy above.
                if ( autoDecodeHeaders ) {
                    val=((ipm80h5) this).s.d(val);
                }
                a(key, val);
                // A non-empty key begins a new header. An empty key marks a folded continuation
                // line, which extends the To or Cc recipients only when the last stored header was
                // To or Cc.
                if ( key.Length > 0 ) {
                    if ( ipm80dm.c(key, "TO") ) {
                        ipm80im.a(recipients, val, 0);
                    }
                    else if ( ipm80dm.c(key, "CC") ) {
                        ipm80im.a(recipients, val, 1);
                    }
                }
                else if ( val.Length > 0 && lastHeaderIndex > -1 ) {
                    try {
                        if ( ipm80dm.c(ToHeader, ((ipm80d0) headers.b(lastHeaderIndex)).b()) ) {
                            ipm80im.a(recipients, val, 0);
                        }
                        else if ( ipm80dm.c(CcHeader, ((ipm80d0) headers.b(lastHeaderIndex)).b()) ) {
                            ipm80im.a(recipients, val, 1);
                        }
                    }
                    catch ( ipm80p ex ) {
                        ((ipm80h5) this).d(ex);
                        ((ipm80h5) this).g(ex);
                    }
                }
                if ( key.Length > 0 ) lastHeaderName=key;
                // lastHeaderName persists across continuation lines, so a folded Content-Type
                // value is also passed to s.e. The message's setting is then updated from s.a().
                if ( ipm80dm.c(lastHeaderName, "Content-Type") ) {
                    ((ipm80h5) this).s.e(val);
                    if ( message != null ) {
                        message.b(((ipm80h5) this).s.a());
                    }
                }
            }
        }
        break;
    case PhaseBody:
        int len=data.Length;
        // Applies POP3 dot-stuffing: a leading "." at the start of a line is dropped. A line that
        // is only "." ends the reply, raises the end event cp(1), returns the phase to idle to
        // release WaitForData, and calls ipm80gg.a on the lock object.
        if ( atLineStart && len > 0 && data[0] == 46 ) {
            len--;
            if ( len == 0 ) {
                ca();
                cp((int)1);
                phase=PhaseIdle;
                ipm80gg.a(((ipm80h5) this).w);
                break;
            }
            byte[] orig=data;
            data=new byte[len];
            nsoftware.core.j2cs.ipm80g.a(orig, 1, data, 0, len);
        }
        atLineStart=eol;
        // For the line "Hi" with eol, dataOffset grows by 2 bytes of text plus 2 for the line
        // break. A partial line adds only its bytes.
        dataOffset+=len;
        if ( eol ) {
            dataOffset+=2;
        }
        try {
            a(data, eol ? ipm80h5.k : ipm80h5.b);
        }
        catch ( ipm80p ex ) {
            ((ipm80h5) this).d(ex);
            ((ipm80h5) this).g(ex);
        }
        if ( message != null ) {
            message.e(data).d(eol ? ipm80h5.k : ipm80h5.b);
        }
        // When s.a() returns a non-empty value, the line passed to the event is converted through
        // s.a(data) and ipm80dm.f. The output stream and message copy above keep the unconverted
        // bytes.
        if ( ((ipm80h5) this).s.a().Length > 0 ) {
            data=ipm80dm.f(((ipm80h5) this).s.a(data));
        }
        a((int)1, dataOffset, data, eol);
        break;
    case PhaseList:
        // Each listing line is "index size". Any line that fails to parse, such as the closing
        // ".", returns the phase to idle and so ends WaitForData.
        string entry=((ipm80h5) this).s.a(data);
        int space=entry.IndexOf(' ');
        try {
            int index=int.Parse(ipm80dm.a(entry, (int)0, (int)space));
            int size=int.Parse(ipm80dm.a(entry, space + 1));
            a(index, size);
        }
        catch ( System.Exception ) {
            phase=PhaseIdle;
        }
        break;
    case PhaseUids:
        // UIDL lines are "index uid", and the uid is the rest after the first space. As with LIST,
        // a line that cannot be parsed ends the phase.
        entry=((ipm80h5) this).s.a(data);
        space=entry.IndexOf(' ');
        try {
            int index=int.Parse(ipm80dm.a(entry, (int)0, (int)space));
            string uid=ipm80dm.a(entry, space + 1);
            a(index, uid);
        }
        catch ( System.Exception ) {
            phase=PhaseIdle;
        }
        break;
    }
}

public override void cn(int opCode) {
    if ( events != null ) {
        events.a(opCode);
    }
}

/// <summary>
/// Reports a data chunk for stream opCode, passing base.m[opCode].a(streamOffset) along with the
/// offset and the line.
/// </summary>
public void a(int opCode, long streamOffset, byte[] data, bool eol) {
    if ( events != null ) {
        events.a(opCode, streamOffset, base.m[opCode].a(streamOffset), data, eol);
    }
}

public override void co(int opCode, long streamOffset, byte[] data) {
    if ( events != null ) {
        events.a(opCode, streamOffset, base.m[opCode].a(streamOffset), data, false);
    }
}

public override void cp(int opCode) {
    if ( events != null ) {
        events.b(opCode);
    }
}

public override void dv(int phaseCode, string description) {
    if ( events != null ) {
        events.b(phaseCode, description);
    }
}

/// <summary>
/// Reports one LIST entry with an empty unique id.
/// </summary>
public virtual void a(int messageIndex, int size) {
    if ( events != null ) {
        events.a(messageIndex, ipm80h5.kj, size);
    }
}

/// <summary>
/// Reports one UIDL entry with a size of 0.
/// </summary>
public virtual void a(int messageIndex, string uniqueId) {
    if ( events != null ) {
        events.a(messageIndex, uniqueId, (int)0);
    }
}

public override void cm(int direction, string text) {
    if ( events != null ) {
        events.a(direction, text);
    }
}

/// <summary>
/// A continuation (empty field) is appended to the last entry while the count is at most
/// maxHeaders, while a new header needs the count to be strictly below it. With maxHeaders=2 and
/// two headers stored, a third header is dropped, but a continuation still extends the second. The
/// event is raised for every field and value either way.
/// </summary>
public virtual void a(string field, string value) {
    if ( field.Length == 0 && (maxHeaders == -1 || headers.a() <= maxHeaders) ) {
        ((ipm80d0) (object) headers.c()).d(value);
    }
    else if ( maxHeaders == -1 || headers.a() < maxHeaders ) {
        headers.a((object) new ipm80d0(field, value));
        lastHeaderIndex=headers.a() - 1;
    }
    if ( events != null ) {
        events.a(field, value);
    }
}

protected internal static byte[] aan=ipm80dm.e("+");
protected internal static byte[] aao=ipm80dm.e("STLS" + ipm80h5.kl);
private static string ToHeader="TO";
private static string CcHeader="CC";
}
}
namespace nsoftware.core {
internal class ipm80b4:ipm80d6 {
public static bool b() {
    // Proxy use is on only when the ProxyEnable value reads exactly "1". A missing key or value
    // yields an empty string and so returns false.
    return ipm80b0.a("Software\\Microsoft\\Windows\\CurrentVersion\\Internet Settings", "ProxyEnable").Equals("1");
}
public static string a() {
    return ipm80b0.a("Software\\Microsoft\\Windows\\CurrentVersion\\Internet Settings", "ProxyServer");
}
public override object Clone() {
    return this.MemberwiseClone();
}
}
}
namespace nsoftware.core {
using Microsoft.Win32;
internal class ipm80b0 {
public static string a(string subKey, string valueName) {
    return a(Registry.CurrentUser, subKey, valueName);
}
/// <summary>
/// Returns an empty string when the subkey is missing. A missing value makes GetValue return null,
/// and the resulting exception from ToString is caught, which also gives an empty string.
/// </summary>
private static string a(RegistryKey root, string subKey, string valueName) {
    string tmp;
    RegistryKey key=root.OpenSubKey(subKey);
    if ( key == null ) {
        return string.Empty;
    }
    try {
        tmp=key.GetValue(valueName).ToString();
    }
    catch ( System.Exception ) {
        tmp=string.Empty;
    }
    return tmp;
}
}
}
namespace nsoftware.core {
using System.Security.Cryptography;
internal class ipm80h9 {
/// <summary>
/// Encrypts with PKCS7 padding, using the given key, IV and key size in bits. When ipm80h5.q is
/// set, it throws a CryptographicException naming RC2 before any work is done.
/// </summary>
public static byte[] b(byte[] data, byte[] key, byte[] IV, int bits) {
    if ( ipm80h5.q ) {
        throw new CryptographicException("Symmetric algorithm " + (char) 34 + "RC2" + (char) 34 + " is not supported in FIPS compliance mode.");
    }
    ICryptoTransform ict=null;
    SymmetricAlgorithm sa=new ipm80h2();
    ((ipm80h2) sa).KeySize=bits;
    sa.Padding=PaddingMode.PKCS7;
    ict=sa.CreateEncryptor(key, IV);
    return ict.TransformFinalBlock(data, 0, data.Length);
}
/// <summary>
/// Decrypts with the same settings as the encrypting method. TransformFinalBlock throws when the
/// padding does not check out, for example with a wrong key.
/// </summary>
public static byte[] a(byte[] data, byte[] key, byte[] IV, int bits) {
    if ( ipm80h5.q ) {
        throw new CryptographicException("Symmetric algorithm " + (char) 34 + "RC2" + (char) 34 + " is not supported in FIPS compliance mode.");
    }
    ICryptoTransform ict=null;
    SymmetricAlgorithm sa=new ipm80h2();
    ((ipm80h2) sa).KeySize=bits;
    sa.Padding=PaddingMode.PKCS7;
    ict=sa.CreateDecryptor(key, IV);
    return ict.TransformFinalBlock(data, 0, data.Length);
}
}
}
