<?php
// A small working stand-in for the ranking server that Form1 talks to (the real one can't be had here).
// Serve stubs/ranking with PHP's built-in server; accounts and results are kept in ranking.json
// in the folder named by MIKARANKING_DATA.
header('Content-Type: text/html; charset=UTF-8');
$file = getenv('MIKARANKING_DATA') . '/ranking.json';
$db = is_file($file) ? json_decode(file_get_contents($file), true) : [];
$id = $_GET['id'] ?? '';
$pno = intval($_GET['pno'] ?? 0);
$hname = $_GET['hname'] ?? '';
$out = [];

function h($s) { return htmlspecialchars($s, ENT_QUOTES, 'UTF-8'); }

// Faculty letter and entry year from a student id (two digits, a letter, four digits); others: '!' and 1999.
function profile($id) {
    return preg_match('/^(\d\d)([a-z])\d{4}$/', strtolower($id), $m) ? [$m[2], 2000 + $m[1]] : ['!', 1999];
}

function counts($id) {
    [$faculty, $year] = profile($id);
    $want = intval($_GET['year'] ?? 0);
    return strpos($_GET['faculty'] ?? '', $faculty) !== false && match ($_GET['yearcond'] ?? 'all') {
        'equal' => $year == $want, 'before' => $year <= $want, 'after' => $year >= $want, default => true };
}

if (isset($_GET['register'])) {
    if (isset($db[$id])) {
        $out[] = '<p>この学生証番号は既に登録されています。</p>';
    } else {
        $db[$id] = ['pno' => $pno, 'hname' => $hname, 'eng' => [], 'jp' => []];
        $out[] = '<p>' . h($hname) . ' さんを登録しました。</p>';
    }
} elseif (!isset($db[$id]) || $db[$id]['pno'] !== $pno) {
    $out[] = '<p>学生証番号かパスナンバーが違います。</p>';
} elseif (isset($_GET['changehname'])) {
    $db[$id]['hname'] = $hname;
    $out[] = '<p>ハンドル名を ' . h($hname) . ' に変更しました。</p>';
} else {
    if (isset($_GET['update'])) {
        foreach (['eng' => 'e', 'jp' => 'j'] as $kind => $p) {
            $db[$id][$kind][] = ['score' => intval($_GET[$p . 'score']), 'time' => intval($_GET[$p . 'time']), 'date' => $_GET[$p . 'date']];
        }
        $out[] = '<p>成績を登録しました。</p>';
    }
    foreach (['engrank' => '英単語順位', 'jprank' => 'ローマ字順位', 'englog' => '英単語履歴', 'jplog' => 'ローマ字履歴'] as $target => $title) {
        if (!isset($_GET[$target])) continue;
        $kind = str_starts_with($target, 'eng') ? 'eng' : 'jp';
        $out[] = "<h2>$title</h2><table>";
        if (str_ends_with($target, 'rank')) {
            $best = [];
            foreach ($db as $other => $account) {
                if ($account[$kind] && counts((string)$other)) $best[$other] = max(array_column($account[$kind], 'score'));
            }
            arsort($best);
            $own = array_search($id, array_map('strval', array_keys($best)), true);
            $rank = 0;
            foreach ($best as $other => $score) {
                $rank++;
                if (($_GET['range'] ?? '') == 'all' || $rank <= intval($_GET['top'] ?? 0)
                    || ($own !== false && abs($rank - 1 - $own) <= intval($_GET['around'] ?? 0))) {
                    $out[] = "<tr><td>{$rank}位</td><td>" . h($db[$other]['hname']) . "</td><td>{$score}点</td></tr>";
                }
            }
        } else {
            foreach ($db[$id][$kind] as $r) {
                $out[] = '<tr><td>' . h($r['date']) . "</td><td>{$r['score']}点</td><td>{$r['time']}秒</td></tr>";
            }
        }
        $out[] = '</table>';
    }
}
file_put_contents($file, json_encode($db, JSON_UNESCAPED_UNICODE));
echo '<!DOCTYPE html><html><head><meta charset="UTF-8"></head><body>', implode("\n", $out), '</body></html>';
