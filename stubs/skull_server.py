#!/usr/bin/env python3
"""Stand-in for the skull preview site (mc-heads.net) that Form_CustomSkull reads its preview from.

Answers GET /head/<name>.png on 127.0.0.1 with a small PNG filled with a colour taken from the
name, so the preview visibly follows the ID typed. Usage: skull_server.py [port] (default 8082).
"""
import hashlib, struct, sys, zlib
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer


def png(rgba, size=64):
    def chunk(kind, data):
        return struct.pack('>I', len(data)) + kind + data + struct.pack('>I', zlib.crc32(kind + data))
    rows = b''.join(b'\0' + bytes(rgba) * size for _ in range(size))
    return (b'\x89PNG\r\n\x1a\n' + chunk(b'IHDR', struct.pack('>IIBBBBB', size, size, 8, 6, 0, 0, 0))
            + chunk(b'IDAT', zlib.compress(rows)) + chunk(b'IEND', b''))


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        if not (self.path.startswith('/head/') and self.path.endswith('.png')):
            self.send_error(404)
            return
        name = self.path[len('/head/'):-len('.png')]
        body = png(hashlib.md5(name.encode()).digest()[:3] + b'\xff')
        self.send_response(200)
        self.send_header('Content-Type', 'image/png')
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)


if __name__ == '__main__':
    ThreadingHTTPServer(('127.0.0.1', int(sys.argv[1]) if len(sys.argv) > 1 else 8082), Handler).serve_forever()
