#!/usr/bin/env python3
"""Part of the database stand-in: a MySQL-protocol relay in front of a MariaDB server.

MariaDB 10.10+ lists collations without an id in SHOW COLLATION, and MySql.Data (every
version) fails in Open() while reading that list ("Object cannot be cast from DBNull").
The relay passes every byte through unchanged, except that a client's plain
"SHOW COLLATION" query is answered from information_schema without the id-less rows and
with MariaDB's "utf8mb3" charset named "utf8", which MySql.Data knows.
Connections that negotiate TLS or compression are relayed untouched.

usage: collation_proxy.py LISTEN_HOST LISTEN_PORT BACKEND_HOST BACKEND_PORT
"""
import asyncio
import sys

COM_QUERY = 0x03
CLIENT_COMPRESS = 0x20
CLIENT_SSL = 0x800
MAX_PACKET = 0xFFFFFF

COLLATIONS = (
    b"SELECT COLLATION_NAME AS `Collation`,"
    b" IF(CHARACTER_SET_NAME = 'utf8mb3', 'utf8', CHARACTER_SET_NAME) AS `Charset`,"
    b" ID AS `Id`, IS_DEFAULT AS `Default`, IS_COMPILED AS `Compiled`, SORTLEN AS `Sortlen`"
    b" FROM information_schema.COLLATIONS WHERE ID IS NOT NULL ORDER BY ID"
)


def rewrite(payload):
    if payload[:1] == bytes([COM_QUERY]):
        text = payload[1:].strip().rstrip(b";").strip()
        if b" ".join(text.upper().split()) == b"SHOW COLLATION":
            return bytes([COM_QUERY]) + COLLATIONS
    return payload


async def raw(reader, writer):
    try:
        while True:
            data = await reader.read(65536)
            if not data:
                break
            writer.write(data)
            await writer.drain()
    finally:
        writer.close()


async def client_to_server(reader, writer):
    """Relays client packets, rewriting SHOW COLLATION; falls back to raw bytes on TLS/compression."""
    try:
        first = True
        continued = False
        while True:
            header = await reader.readexactly(4)
            length = int.from_bytes(header[:3], "little")
            payload = await reader.readexactly(length)
            if first:
                first = False
                caps = int.from_bytes(payload[:4], "little") if length >= 4 else 0
                writer.write(header + payload)
                await writer.drain()
                if caps & (CLIENT_SSL | CLIENT_COMPRESS):
                    await raw(reader, writer)
                    return
                continue
            if not continued:
                new = rewrite(payload)
                if new is not payload:
                    payload = new
                    header = len(payload).to_bytes(3, "little") + header[3:4]
            continued = length == MAX_PACKET
            writer.write(header + payload)
            await writer.drain()
    except (asyncio.IncompleteReadError, ConnectionError):
        pass
    finally:
        writer.close()


async def handle(client_reader, client_writer, backend):
    try:
        server_reader, server_writer = await asyncio.open_connection(*backend)
    except OSError:
        client_writer.close()
        return
    await asyncio.gather(
        raw(server_reader, client_writer),
        client_to_server(client_reader, server_writer),
        return_exceptions=True,
    )


async def main():
    listen_host, listen_port, backend_host, backend_port = sys.argv[1:5]
    backend = (backend_host, int(backend_port))
    server = await asyncio.start_server(
        lambda r, w: handle(r, w, backend), listen_host, int(listen_port), reuse_address=True
    )
    async with server:
        await server.serve_forever()


if __name__ == "__main__":
    asyncio.run(main())
