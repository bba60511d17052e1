#!/bin/sh
# Stand-in for the evaluation board's writer; the board itself is a device, not rebuilt here.
# The board's flash memory is the file board/flash.bin in the working folder (created when
# missing). Writes the image $1 into it at the byte offset that the address $2 names and keeps
# the final playlist as the board's playlist. Windows-style paths are read with \ as /.
image=$(printf '%s' "$1" | tr '\\' '/')
mkdir -p board
touch board/flash.bin
dd if="$image" of=board/flash.bin bs=65536 seek=$(($2)) oflag=seek_bytes conv=notrunc status=none
cp tools/finalplaylist/PlayList_C31D50.txt board/PlayList_C31D50.txt
