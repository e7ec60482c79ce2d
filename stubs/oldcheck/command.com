#!/bin/sh
# Stand-in for the DOS command interpreter command.com, as OpenFile2 (oldfilechange.vb) calls it:
# "command.com /C <program>><file>". It runs the command after /C, looking for the program in the
# current folder first as DOS does, and sends its standard output to the file after ">".
# DOS paths (backslashes) are turned into Unix ones.
case $1 in /C|/c) shift ;; esac
line=$(printf '%s ' "$@" | tr '\\' '/')
out=/dev/stdout
case $line in *'>'*) out=$(printf '%s' "${line##*>}" | sed 's/^ *//; s/ *$//'); line=${line%>*} ;; esac
PATH=.:$PATH
$line > "$out"
