# Writes the page's string resource (its client script, which the page writes in pieces by offset) as a
# Win32 .res file whose one entry has type 0xEBB and name 101, where ASP.NET's ReadStringResource looks.
import struct, sys

def entry(type_id, name_id, data):
    header = struct.pack("<II4H16x", len(data), 32, 0xFFFF, type_id, 0xFFFF, name_id)
    return header + data + b"\0" * (-len(data) % 4)

source, target = sys.argv[1:]
with open(source, "rb") as script, open(target, "wb") as res:
    res.write(entry(0, 0, b"") + entry(0xEBB, 101, script.read()))
