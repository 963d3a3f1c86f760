#!/usr/bin/env bash
# Stand-in for the Geiger counter and the slots host that serves its raw total: every 100 ms it adds a few
# random pulses to a 16-bit total that wraps at 65536 and writes it into the slot's line of the slots file
# (see stubs/Pribevel.vb), replacing the file whole so that a reader never sees half of it.
# Usage: stubs/geiger-counter.sh [slot] [first total]
slot=${1:-1} total=${2:-0}
file=${PRIBEVEL_SLOTS:-${TMPDIR:-/tmp}/PribevelSlots.txt}
touch "$file"
while sleep 0.1; do
  total=$(( (total + RANDOM % 4) % 65536 ))
  awk -v n="$slot" -v v="$total" 'NR == n { $0 = v } { print } END { for (i = NR + 1; i <= n; i++) print (i == n ? v : "") }' "$file" > "$file.new"
  mv "$file.new" "$file"
done
