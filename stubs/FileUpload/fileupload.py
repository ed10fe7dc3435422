# Stand-in for the file-upload server of the WinForms program: stores multipart uploads and serves them back.
#
# POST /upload (multipart/form-data: targetpath, newfilename, file) stores the file as
# <root>/<bucket>/<targetpath>/<newfilename> and answers JSON {"success": bool, "path": str, "message": str}
# with path "<bucket>/<targetpath>/<newfilename>" (the program shows its third segment as the file name);
# GET /files/<path> returns the file.
# Settings CMS_FILEUPLOAD_URL = http://127.0.0.1:8090/upload and CMS_IMAGE_STORAGE = http://127.0.0.1:8090/files/.
# Usage: python3 fileupload.py [--host 127.0.0.1] [--port 8090] [--root DIR] [--bucket cms]
import argparse
import json
import mimetypes
import os
import re
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import unquote, urlparse

ROOT = None
BUCKET = 'cms'
SAFE = re.compile(r'^[A-Za-z0-9._-]+$')


def parse_multipart(body, content_type):
    """Splits a multipart/form-data body into {name: (filename or None, bytes)}."""
    m = re.search(r'boundary="?([^";]+)"?', content_type or '')
    if not m:
        raise ValueError('no multipart boundary')
    delimiter = b'--' + m.group(1).strip().encode('latin-1')
    fields = {}
    for part in body.split(delimiter)[1:]:
        if part.startswith(b'--'):
            break
        part = part[2:] if part.startswith(b'\r\n') else part
        head, sep, data = part.partition(b'\r\n\r\n')
        if not sep:
            continue
        if data.endswith(b'\r\n'):
            data = data[:-2]
        headers = head.decode('utf-8', 'replace')
        name = re.search(r'name="([^"]*)"', headers)
        filename = re.search(r'filename="([^"]*)"', headers)
        if name:
            fields[name.group(1)] = (filename.group(1) if filename else None, data)
    return fields


def safe_parts(path):
    parts = [p for p in path.replace('\\', '/').split('/') if p not in ('', '.')]
    if not parts or any(p == '..' or not SAFE.match(p) for p in parts):
        return None
    return parts


class Handler(BaseHTTPRequestHandler):
    def reply(self, status, body, content_type='application/json'):
        self.send_response(status)
        self.send_header('Content-Type', content_type)
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def answer(self, success, path, message):
        self.reply(200, json.dumps({'success': success, 'path': path, 'message': message}).encode('utf-8'))

    def do_POST(self):
        if urlparse(self.path).path.rstrip('/') != '/upload':
            return self.reply(404, b'{"success": false, "path": "", "message": "not found"}')
        length = int(self.headers.get('Content-Length') or 0)
        body = self.rfile.read(length)
        try:
            fields = parse_multipart(body, self.headers.get('Content-Type'))
        except ValueError as e:
            return self.answer(False, '', str(e))
        target = fields.get('targetpath', (None, b''))[1].decode('utf-8', 'replace').strip()
        upload = fields.get('file')
        newname = fields.get('newfilename', (None, b''))[1].decode('utf-8', 'replace').strip()
        if upload is None:
            return self.answer(False, '', 'No file was sent.')
        if not newname:
            newname = upload[0] or ''
        parts = safe_parts(BUCKET + '/' + target + '/' + newname)
        if parts is None:
            return self.answer(False, '', 'Invalid target path or file name.')
        full = os.path.join(ROOT, *parts)
        os.makedirs(os.path.dirname(full), exist_ok=True)
        with open(full, 'wb') as f:
            f.write(upload[1])
        self.answer(True, '/'.join(parts), 'File uploaded successfully.')

    def do_GET(self):
        path = unquote(urlparse(self.path).path)
        if not path.startswith('/files/'):
            return self.reply(404, b'not found', 'text/plain')
        parts = safe_parts(path[len('/files/'):])
        full = os.path.join(ROOT, *parts) if parts else None
        if not full or not os.path.isfile(full):
            return self.reply(404, b'not found', 'text/plain')
        with open(full, 'rb') as f:
            data = f.read()
        self.reply(200, data, mimetypes.guess_type(full)[0] or 'application/octet-stream')

    def log_message(self, fmt, *args):
        print('%s - %s' % (self.address_string(), fmt % args), flush=True)


def main():
    global ROOT, BUCKET
    p = argparse.ArgumentParser(description='File-upload server stand-in')
    p.add_argument('--host', default='127.0.0.1')
    p.add_argument('--port', type=int, default=8090)
    p.add_argument('--root', default=os.path.join(os.environ.get('TMPDIR', '/tmp'), 'cms-file-storage'))
    p.add_argument('--bucket', default='cms')
    a = p.parse_args()
    BUCKET = a.bucket
    ROOT = os.path.abspath(a.root)
    os.makedirs(ROOT, exist_ok=True)
    ThreadingHTTPServer((a.host, a.port), Handler).serve_forever()


if __name__ == '__main__':
    main()
