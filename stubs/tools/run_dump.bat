#!/bin/sh
# Stand-in for the board's dump program: the evaluation board is a device that is not here. Its
# flash memory is the file board_flash.bin in the program's working folder; this copies SIZE
# bytes from ADDRESS into STORE_PATH and records the call in board.log beside it.
# Usage: run_dump.bat STORE_PATH ADDRESS SIZE
store=$(printf '%s' "$1" | sed 's/\t/\\t/g; s#\\#/#g')  # Mono may pass a backslash on as an escape
case "$store" in .ReadOut?*) store="ReadOut/${store#.ReadOut}" ;; esac  # unquoted .\ReadOut\x arrives as .ReadOutx
if dd if=board_flash.bin of="$store" bs=65536 skip="$(($2))" count="$3" iflag=skip_bytes,count_bytes status=none; then
    echo "$(date '+%F %T') Read $3 bytes at $2 into $store" >> board.log
else
    echo "$(date '+%F %T') Read $3 bytes at $2 into $store: FAILED" >> board.log
    exit 1
fi
