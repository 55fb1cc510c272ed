#!/usr/bin/python3
"""Stand-in for Microsoft SQL Server, which cannot be had here.

It speaks enough TDS 7.4 on 127.0.0.1 for the wizard's System.Data.SqlClient: PRELOGIN (no
encryption), LOGIN7 checked against the login and password it was started with, SQL batches and
sp_executesql RPC calls with parameters. It understands only the statements the wizard sends:
  exec sys.sp_helpfile                      the files of the current database
  RESTORE DATABASE .. FROM DISK = .. WITH MOVE .. TO .., REPLACE
                                            makes the database's files from a backup
  INSERT INTO table (columns) VALUES (..)   stores a row in the current database
and refuses anything else with an error that names it.

Its data folder holds master.mdf and mastlog.ldf, sysdatabases.json (the databases and their
files) and the restored databases' files. Its own formats: a backup (*.bak) and a data file
(*.mdf) are JSON: {"database": name, "files": [{"logical": .., "type": "D" or "L"}],
"tables": {table: {"columns": [..], "rows": [[..]]}}}; a value of binary is {"hex": ".."}.
Windows paths are taken with a backslash as separator.

  sqlserver.py --port 1433 --login sa --password secret --data DIR
"""
import argparse, json, math, os, re, socketserver, struct, threading

LOCK = threading.Lock()
COLLATION = bytes([0x09, 0x04, 0xD0, 0x00, 0x34])  # Latin1_General_CI_AS


def bvarchar(s):
    return bytes([len(s)]) + s.encode('utf-16le')


def usvarchar(s):
    return struct.pack('<H', len(s)) + s.encode('utf-16le')


def done(token=0xFD, status=0, count=0):
    return struct.pack('<BHHQ', token, status | (0x10 if count else 0), 0xC1, count)


def message(number, text, cls=16, state=1, token=0xAA):
    body = struct.pack('<iBB', number, state, cls) + usvarchar(text) + bvarchar('SQLSTUB') + bvarchar('') + struct.pack('<i', 1)
    return struct.pack('<BH', token, len(body)) + body


def envchange(kind, new, old):
    if kind == 7:
        body = bytes([kind, len(new)]) + new + bytes([len(old)]) + old
    else:
        body = bytes([kind]) + bvarchar(new) + bvarchar(old)
    return struct.pack('<BH', 0xE3, len(body)) + body


class SqlError(Exception):
    def __init__(self, *messages):
        self.messages = messages  # (number, text) pairs


def local_path(path):
    return path.replace('\\', '/')


class Server:
    def __init__(self, args):
        self.login, self.password, self.data = args.login, args.password, os.path.abspath(args.data)
        os.makedirs(self.data, exist_ok=True)
        self.catalog = os.path.join(self.data, 'sysdatabases.json')
        if not os.path.exists(self.catalog):
            files = [{'logical': 'master', 'type': 'D', 'filename': os.path.join(self.data, 'master.mdf')},
                     {'logical': 'mastlog', 'type': 'L', 'filename': os.path.join(self.data, 'mastlog.ldf')}]
            for f in files:
                with open(f['filename'], 'w') as out:
                    json.dump({'database': 'master', 'tables': {}}, out)
            self.save({'master': files})

    def load(self):
        with open(self.catalog) as f:
            return json.load(f)

    def save(self, databases):
        with open(self.catalog, 'w') as f:
            json.dump(databases, f, indent=1)

    def find(self, databases, name):
        for key in databases:
            if key.lower() == name.lower():
                return key
        return None

    # statements -------------------------------------------------------------------------------
    def execute(self, session, sql, params):
        """Runs one statement: gives (result set as (columns, rows) or None, row count, info messages)."""
        text = sql.strip().rstrip(';').strip()
        with LOCK:
            if re.fullmatch(r'(exec(ute)?\s+)?(sys\.)?sp_helpfile', text, re.I):
                return self.helpfile(session)
            m = re.fullmatch(r'RESTORE\s+DATABASE\s+(\S+)\s+FROM\s+DISK\s*=\s*(\S+)\s+WITH\s+(.+)', text, re.I | re.S)
            if m:
                return self.restore(*m.groups(), params)
            m = re.fullmatch(r'INSERT\s+INTO\s+([\w.\[\]]+)\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)', text, re.I | re.S)
            if m:
                return self.insert(session, *m.groups(), params)
        raise SqlError((40000, "The SQL Server stand-in does not support the statement '%s'." % text))

    def value(self, token, params):
        token = token.strip()
        if token.startswith('@'):
            if token.lower() not in params:
                raise SqlError((137, 'Must declare the scalar variable "%s".' % token))
            return params[token.lower()]
        m = re.fullmatch(r"N?'(.*)'", token, re.S)
        if m:
            return m.group(1).replace("''", "'")
        return token.strip('[]')

    def helpfile(self, session):
        databases = self.load()
        files = databases[self.find(databases, session['database'])]
        columns = ['name', 'fileid', 'filename', 'filegroup', 'size', 'maxsize', 'growth', 'usage']
        rows = []
        for i, f in enumerate(files, 1):
            real = local_path(f['filename'])
            size = os.path.getsize(real) if os.path.exists(real) else 0
            rows.append([f['logical'], i, f['filename'], 'PRIMARY' if f['type'] == 'D' else None,
                         '%d KB' % max(1, math.ceil(size / 1024)), 'Unlimited', '10%',
                         'data only' if f['type'] == 'D' else 'log only'])
        return (columns, rows), len(rows), []

    def restore(self, db, disk, options, params):
        db, disk = self.value(db, params), self.value(disk, params)
        moves, replace = {}, False
        for option in [o.strip() for o in options.split(',')]:
            m = re.fullmatch(r'MOVE\s+(\S+)\s+TO\s+(\S+)', option, re.I)
            if m:
                moves[self.value(m.group(1), params)] = self.value(m.group(2), params)
            elif option.upper() == 'REPLACE':
                replace = True
            else:
                raise SqlError((155, "'%s' is not a recognized RESTORE option." % option))
        terminating = (3013, 'RESTORE DATABASE is terminating abnormally.')
        try:
            with open(local_path(disk)) as f:
                backup = json.load(f)
            backup['files'], backup['tables']
        except OSError:
            raise SqlError((3201, "Cannot open backup device '%s'. Operating system error 2(The system cannot find the file specified.)." % disk), terminating)
        except (ValueError, KeyError, TypeError):
            raise SqlError((3241, "The media family on device '%s' is incorrectly formed. SQL Server cannot process this media family." % disk), terminating)
        logical = [f['logical'] for f in backup['files']]
        for name in moves:
            if name not in logical:
                raise SqlError((3234, "Logical file '%s' is not part of database '%s'. Use RESTORE FILELISTONLY to list the logical file names." % (name, db)), terminating)
        databases = self.load()
        existing = self.find(databases, db)
        if existing and not replace:
            raise SqlError((3159, "The tail of the log for the database \"%s\" has not been backed up." % db), terminating)
        files = []
        for f in backup['files']:
            target = moves.get(f['logical'], os.path.join(self.data, f['logical'] + ('.mdf' if f['type'] == 'D' else '.ldf')))
            if not os.path.isdir(os.path.dirname(local_path(target)) or '.'):
                raise SqlError((5133, 'Directory lookup for the file "%s" failed with the operating system error 3(The system cannot find the path specified.).' % target), terminating)
            files.append({'logical': f['logical'], 'type': f['type'], 'filename': target})
        for f in files:
            with open(local_path(f['filename']), 'w') as out:
                json.dump({'database': db, 'tables': backup['tables'] if f['type'] == 'D' else {}}, out, indent=1)
        if existing:
            del databases[existing]
        databases[db] = files
        self.save(databases)
        return None, len(files), [(3014, 'RESTORE DATABASE successfully processed %d files.' % len(files))]

    def insert(self, session, table, columns, values, params):
        databases = self.load()
        files = databases[self.find(databases, session['database'])]
        datafile = local_path(next(f['filename'] for f in files if f['type'] == 'D'))
        with open(datafile) as f:
            content = json.load(f)
        name = table.split('.')[-1].strip('[]')
        key = next((t for t in content['tables'] if t.lower() == name.lower()), None)
        if key is None:
            raise SqlError((208, "Invalid object name '%s'." % table))
        known = content['tables'][key]['columns']
        columns = [c.strip().strip('[]') for c in columns.split(',')]
        values = [self.value(v, params) for v in values.split(',')]
        for c in columns:
            if c not in known:
                raise SqlError((207, "Invalid column name '%s'." % c))
        if len(columns) != len(values):
            raise SqlError((109, 'There are more columns in the INSERT statement than values specified in the VALUES clause.'))
        row = [None] * len(known)
        for c, v in zip(columns, values):
            row[known.index(c)] = {'hex': v.hex()} if isinstance(v, bytes) else v
        content['tables'][key]['rows'].append(row)
        with open(datafile, 'w') as f:
            json.dump(content, f, indent=1)
        return None, 1, []


# TDS ----------------------------------------------------------------------------------------------
class Reader:
    def __init__(self, data, pos=0):
        self.data, self.pos = data, pos

    def take(self, n):
        chunk = self.data[self.pos:self.pos + n]
        self.pos += n
        return chunk

    def unpack(self, fmt):
        return struct.unpack(fmt, self.take(struct.calcsize(fmt)))[0]

    def type_value(self):
        """Reads a parameter's TYPE_INFO and value."""
        t = self.unpack('<B')
        fixed = {0x1F: 0, 0x30: 1, 0x32: 1, 0x34: 2, 0x38: 4, 0x7F: 8, 0x3A: 4, 0x3B: 4, 0x3C: 8, 0x3D: 8, 0x3E: 8, 0x7A: 4}
        if t in fixed:
            return self.number(t, self.take(fixed[t]))
        if t in (0x26, 0x68, 0x6D, 0x6E, 0x6F, 0x24, 0x6A, 0x6C):
            self.take(1 if t not in (0x6A, 0x6C) else 3)
            n = self.unpack('<B')
            return None if n == 0 else self.number(t, self.take(n))
        if t in (0xA5, 0xAD, 0xA7, 0xAF, 0xE7, 0xEF):
            maxlen = self.unpack('<H')
            text = t in (0xA7, 0xAF, 0xE7, 0xEF)
            if text:
                self.take(5)
            if maxlen == 0xFFFF:
                total = self.unpack('<Q')
                if total == 0xFFFFFFFFFFFFFFFF:
                    return None
                raw = b''
                while True:
                    n = self.unpack('<I')
                    if n == 0:
                        break
                    raw += self.take(n)
            else:
                n = self.unpack('<H')
                if n == 0xFFFF:
                    return None
                raw = self.take(n)
            return self.text(t, raw) if text else raw
        if t in (0x22, 0x23, 0x63):
            self.take(4)
            if t != 0x22:
                self.take(5)
            n = self.unpack('<i')
            if n == -1:
                return None
            raw = self.take(n)
            return raw if t == 0x22 else self.text(t, raw)
        raise SqlError((8016, 'The SQL Server stand-in cannot read parameters of TDS type 0x%02X.' % t))

    @staticmethod
    def number(t, raw):
        if t in (0x3B, 0x3E, 0x6D):
            return struct.unpack('<f' if len(raw) == 4 else '<d', raw)[0]
        if t == 0x24:
            return raw.hex()
        return int.from_bytes(raw, 'little', signed=True)

    @staticmethod
    def text(t, raw):
        return raw.decode('utf-16le') if t in (0xE7, 0xEF, 0x63) else raw.decode('latin-1')


def result_set(columns, rows):
    meta = struct.pack('<BH', 0x81, len(columns))
    for name in columns:
        if name == 'fileid':
            meta += struct.pack('<IHB', 0, 0, 0x34) + bvarchar(name)
        else:
            meta += struct.pack('<IHBH', 0, 1, 0xE7, 520) + COLLATION + bvarchar(name)
    out = meta
    for row in rows:
        out += b'\xD1'
        for name, v in zip(columns, row):
            if name == 'fileid':
                out += struct.pack('<h', v)
            elif v is None:
                out += b'\xFF\xFF'
            else:
                raw = str(v).encode('utf-16le')
                out += struct.pack('<H', len(raw)) + raw
    return out


class Handler(socketserver.BaseRequestHandler):
    def recv_exact(self, n):
        data = b''
        while len(data) < n:
            chunk = self.request.recv(n - len(data))
            if not chunk:
                raise EOFError
            data += chunk
        return data

    def read_message(self):
        data = b''
        while True:
            header = self.recv_exact(8)
            kind, status, length = header[0], header[1], struct.unpack('>H', header[2:4])[0]
            data += self.recv_exact(length - 8)
            if status & 1:
                return kind, data

    def send(self, payload):
        size = 4096 - 8
        chunks = [payload[i:i + size] for i in range(0, len(payload), size)] or [b'']
        for i, chunk in enumerate(chunks):
            last = i == len(chunks) - 1
            self.request.sendall(struct.pack('>BBHHBB', 0x04, 1 if last else 0, len(chunk) + 8, 0, (i + 1) % 256, 0) + chunk)

    def handle(self):
        server = self.server.stub
        session = {'database': 'master'}
        try:
            while True:
                kind, data = self.read_message()
                if kind == 0x12:
                    self.send(self.prelogin())
                elif kind == 0x10:
                    if not self.login7(server, session, data):
                        return
                elif kind in (0x01, 0x03):
                    self.send(self.run(server, session, kind, data))
                elif kind == 0x06:
                    self.send(done(status=0x20))
        except (EOFError, ConnectionError):
            pass

    @staticmethod
    def prelogin():
        options = [(0x00, bytes([11, 0, 0x0C, 0x38, 0, 0])), (0x01, b'\x02'), (0x02, b'\x00'), (0x03, b''), (0x04, b'\x00')]
        offset = len(options) * 5 + 1
        head, body = b'', b''
        for token, value in options:
            head += struct.pack('>BHH', token, offset + len(body), len(value))
            body += value
        return head + b'\xFF' + body

    def login7(self, server, session, data):
        def field(at, password=False):
            offset, count = struct.unpack('<HH', data[at:at + 4])
            raw = data[offset:offset + count * 2]
            if password:
                raw = bytes((((b ^ 0xA5) << 4) & 0xF0) | ((b ^ 0xA5) >> 4) for b in raw)
            return raw.decode('utf-16le')
        packet_size = struct.unpack('<I', data[8:12])[0]
        user, password, database = field(40), field(44, True), field(68) or 'master'
        if user != server.login or password != server.password:
            self.send(message(18456, "Login failed for user '%s'." % user, cls=14) + done(status=0x02))
            return False
        with LOCK:
            found = server.find(server.load(), database)
        if found is None:
            self.send(message(4060, 'Cannot open database "%s" requested by the login. The login failed.' % database, cls=11)
                      + message(18456, "Login failed for user '%s'." % user, cls=14) + done(status=0x02))
            return False
        session['database'] = found
        name = 'Microsoft SQL Server'
        ack = bytes([1]) + bytes([0x74, 0x00, 0x00, 0x04]) + bvarchar(name) + bytes([11, 0, 0x0C, 0x38])
        self.send(envchange(1, found, 'master') + envchange(7, COLLATION, b'')
                  + struct.pack('<BH', 0xAD, len(ack)) + ack
                  + envchange(4, str(packet_size), str(packet_size)) + done())
        return True

    def run(self, server, session, kind, data):
        reader = Reader(data, struct.unpack('<I', data[:4])[0])
        rpc = kind == 0x03
        try:
            if rpc:
                sql, params = self.rpc_call(reader)
            else:
                sql, params = reader.take(len(data)).decode('utf-16le'), {}
            result, count, infos = server.execute(session, sql, params)
            out = b''.join(message(n, t, cls=0, token=0xAB) for n, t in infos)
            if result is not None:
                out += result_set(*result)
            if rpc:
                return out + done(0xFF, 0, count) + struct.pack('<Bi', 0x79, 0) + done(0xFE)
            return out + done(count=count)
        except SqlError as e:
            out = b''.join(message(n, t) for n, t in e.messages)
            return out + done(0xFE if rpc else 0xFD, 0x02)

    @staticmethod
    def rpc_call(reader):
        length = reader.unpack('<H')
        if length == 0xFFFF:
            proc = reader.unpack('<H')
            if proc != 10:
                raise SqlError((2812, 'Could not find stored procedure with id %d.' % proc))
        else:
            proc = reader.take(length * 2).decode('utf-16le')
            if proc.lower().split('.')[-1] != 'sp_executesql':
                raise SqlError((40000, "The SQL Server stand-in does not support the procedure '%s'." % proc))
        reader.take(2)
        values = []
        while reader.pos < len(reader.data):
            name = reader.take(reader.unpack('<B') * 2).decode('utf-16le')
            reader.take(1)
            values.append((name.lower(), reader.type_value()))
        params = {name: value for name, value in values[2:]}
        return values[0][1], params


def main():
    parser = argparse.ArgumentParser(description='SQL Server stand-in')
    parser.add_argument('--port', type=int, default=1433)
    parser.add_argument('--login', default='sa')
    parser.add_argument('--password', required=True)
    parser.add_argument('--data', required=True)
    args = parser.parse_args()
    socketserver.ThreadingTCPServer.allow_reuse_address = True
    tcp = socketserver.ThreadingTCPServer(('127.0.0.1', args.port), Handler)
    tcp.daemon_threads = True
    tcp.stub = Server(args)
    tcp.serve_forever()


if __name__ == '__main__':
    main()
