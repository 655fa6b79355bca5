#!/bin/sh
# Stand-in for the board's ROM writer: the evaluation board is a device that is not here. Its
# flash memory is the file board_flash.bin in the program's working folder; this writes the ROM
# file's bytes into it at the given address and records the call in board.log beside it.
# Usage: Write_playlist_ROM.bat ROM_FILE ADDRESS
rom=$(printf '%s' "$1" | sed 's/\t/\\t/g; s#\\#/#g')  # Mono may pass a backslash on as an escape
if dd if="$rom" of=board_flash.bin bs=65536 seek="$(($2))" oflag=seek_bytes conv=notrunc status=none; then
    echo "$(date '+%F %T') Write $rom at $2: $(wc -c < "$rom") bytes" >> board.log
else
    echo "$(date '+%F %T') Write $rom at $2: FAILED" >> board.log
    exit 1
fi
