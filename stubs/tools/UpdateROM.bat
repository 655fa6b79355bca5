#!/bin/sh
# Stand-in for the board's additional-update writer: the evaluation board is a device that is not
# here. This records the file and the hex start address it was given in board.log in the
# program's working folder, beside the board's flash file (board_flash.bin).
# Usage: UpdateROM.bat FILE HEX_ADDRESS
echo "$(date '+%F %T') Update $1 at 0x$2" >> board.log
