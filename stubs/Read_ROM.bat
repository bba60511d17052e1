#!/bin/sh
# Stand-in for reading the evaluation board; the board itself is a device, not rebuilt here.
# Copies $2 bytes at the address $1 out of the board's flash memory, the file board/flash.bin
# in the working folder (created when missing), into the file $3. Windows-style paths are read
# with \ as /.
store=$(printf '%s' "$3" | tr '\\' '/')
mkdir -p board
touch board/flash.bin
dd if=board/flash.bin of="$store" bs=65536 skip=$(($1)) count="$2" iflag=skip_bytes,count_bytes status=none
